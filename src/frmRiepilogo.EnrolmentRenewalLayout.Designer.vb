Partial Class frmRiepilogo
    Inherits System.Windows.Forms.Form
#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim componentResources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRiepilogo))
        Me.CBpC1E.Tag = "11"
        Me.ToolTip1.SetToolTip(Me.CBpC1E, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpC1E.UseVisualStyleBackColor = False
        Me.CBpC1E.Visible = False
        Me.CBrD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrD.BackColor = System.Drawing.Color.Transparent
        Me.CBrD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrD.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrD.Location = New System.Drawing.Point(126, 252)
        Me.CBrD.Name = "CBrD"
        Me.CBrD.Size = New System.Drawing.Size(34, 20)
        Me.CBrD.TabIndex = 90
        Me.CBrD.TabStop = False
        Me.CBrD.Tag = "9"
        Me.ToolTip1.SetToolTip(Me.CBrD, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrD.UseVisualStyleBackColor = False
        Me.CBrD.Visible = False
        Me.CBeD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeD.BackColor = System.Drawing.Color.Transparent
        Me.CBeD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD.ForeColor = System.Drawing.Color.Navy
        Me.CBeD.Location = New System.Drawing.Point(607, 252)
        Me.CBeD.Name = "CBeD"
        Me.CBeD.Size = New System.Drawing.Size(31, 20)
        Me.CBeD.TabIndex = 99
        Me.CBeD.TabStop = False
        Me.CBeD.Tag = "9"
        Me.CBeD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeD, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeD.UseVisualStyleBackColor = False
        Me.CBeD.Visible = False
        Me.CBrD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrD1.BackColor = System.Drawing.Color.Transparent
        Me.CBrD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrD1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrD1.Location = New System.Drawing.Point(126, 228)
        Me.CBrD1.Name = "CBrD1"
        Me.CBrD1.Size = New System.Drawing.Size(34, 20)
        Me.CBrD1.TabIndex = 80
        Me.CBrD1.TabStop = False
        Me.CBrD1.Tag = "8"
        Me.ToolTip1.SetToolTip(Me.CBrD1, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrD1.UseVisualStyleBackColor = False
        Me.CBrD1.Visible = False
        Me.CBeD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeD1.BackColor = System.Drawing.Color.Transparent
        Me.CBeD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD1.ForeColor = System.Drawing.Color.Navy
        Me.CBeD1.Location = New System.Drawing.Point(607, 228)
        Me.CBeD1.Name = "CBeD1"
        Me.CBeD1.Size = New System.Drawing.Size(31, 20)
        Me.CBeD1.TabIndex = 89
        Me.CBeD1.TabStop = False
        Me.CBeD1.Tag = "8"
        Me.CBeD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeD1, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeD1.UseVisualStyleBackColor = False
        Me.CBeD1.Visible = False
        Me.CBpD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpD1.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1.Location = New System.Drawing.Point(188, 228)
        Me.CBpD1.Name = "CBpD1"
        Me.CBpD1.Size = New System.Drawing.Size(33, 20)
        Me.CBpD1.TabIndex = 81
        Me.CBpD1.TabStop = False
        Me.CBpD1.Tag = "8"
        Me.ToolTip1.SetToolTip(Me.CBpD1, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpD1.UseVisualStyleBackColor = False
        Me.CBpD1.Visible = False
        Me.CBrC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrC.BackColor = System.Drawing.Color.Transparent
        Me.CBrC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrC.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrC.Location = New System.Drawing.Point(126, 204)
        Me.CBrC.Name = "CBrC"
        Me.CBrC.Size = New System.Drawing.Size(34, 20)
        Me.CBrC.TabIndex = 70
        Me.CBrC.TabStop = False
        Me.CBrC.Tag = "7"
        Me.ToolTip1.SetToolTip(Me.CBrC, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrC.UseVisualStyleBackColor = False
        Me.CBrC.Visible = False
        Me.CBeC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeC.BackColor = System.Drawing.Color.Transparent
        Me.CBeC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeC.ForeColor = System.Drawing.Color.Navy
        Me.CBeC.Location = New System.Drawing.Point(607, 204)
        Me.CBeC.Name = "CBeC"
        Me.CBeC.Size = New System.Drawing.Size(31, 20)
        Me.CBeC.TabIndex = 79
        Me.CBeC.TabStop = False
        Me.CBeC.Tag = "7"
        Me.CBeC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeC, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeC.UseVisualStyleBackColor = False
        Me.CBeC.Visible = False
        Me.CBpC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpC.BackColor = System.Drawing.Color.Transparent
        Me.CBpC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC.Location = New System.Drawing.Point(188, 204)
        Me.CBpC.Name = "CBpC"
        Me.CBpC.Size = New System.Drawing.Size(33, 20)
        Me.CBpC.TabIndex = 71
        Me.CBpC.TabStop = False
        Me.CBpC.Tag = "7"
        Me.ToolTip1.SetToolTip(Me.CBpC, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpC.UseVisualStyleBackColor = False
        Me.CBpC.Visible = False
        Me.CBeC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeC1.BackColor = System.Drawing.Color.Transparent
        Me.CBeC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeC1.ForeColor = System.Drawing.Color.Navy
        Me.CBeC1.Location = New System.Drawing.Point(607, 180)
        Me.CBeC1.Name = "CBeC1"
        Me.CBeC1.Size = New System.Drawing.Size(31, 20)
        Me.CBeC1.TabIndex = 69
        Me.CBeC1.TabStop = False
        Me.CBeC1.Tag = "6"
        Me.CBeC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeC1, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeC1.UseVisualStyleBackColor = False
        Me.CBeC1.Visible = False
        Me.CBeB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeB.BackColor = System.Drawing.Color.Transparent
        Me.CBeB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeB.ForeColor = System.Drawing.Color.Navy
        Me.CBeB.Location = New System.Drawing.Point(607, 156)
        Me.CBeB.Name = "CBeB"
        Me.CBeB.Size = New System.Drawing.Size(31, 20)
        Me.CBeB.TabIndex = 59
        Me.CBeB.TabStop = False
        Me.CBeB.Tag = "5"
        Me.CBeB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeB, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeB.UseVisualStyleBackColor = False
        Me.CBeB.Visible = False
        Me.CBrC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrC1.BackColor = System.Drawing.Color.Transparent
        Me.CBrC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrC1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrC1.Location = New System.Drawing.Point(126, 180)
        Me.CBrC1.Name = "CBrC1"
        Me.CBrC1.Size = New System.Drawing.Size(34, 20)
        Me.CBrC1.TabIndex = 60
        Me.CBrC1.TabStop = False
        Me.CBrC1.Tag = "6"
        Me.ToolTip1.SetToolTip(Me.CBrC1, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrC1.UseVisualStyleBackColor = False
        Me.CBrC1.Visible = False
        Me.CBeB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeB1.BackColor = System.Drawing.Color.Transparent
        Me.CBeB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeB1.ForeColor = System.Drawing.Color.Navy
        Me.CBeB1.Location = New System.Drawing.Point(607, 132)
        Me.CBeB1.Name = "CBeB1"
        Me.CBeB1.Size = New System.Drawing.Size(31, 20)
        Me.CBeB1.TabIndex = 49
        Me.CBeB1.TabStop = False
        Me.CBeB1.Tag = "4"
        Me.CBeB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeB1, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeB1.UseVisualStyleBackColor = False
        Me.CBeB1.Visible = False
        Me.CBpC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpC1.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1.Location = New System.Drawing.Point(188, 180)
        Me.CBpC1.Name = "CBpC1"
        Me.CBpC1.Size = New System.Drawing.Size(33, 20)
        Me.CBpC1.TabIndex = 61
        Me.CBpC1.TabStop = False
        Me.CBpC1.Tag = "6"
        Me.ToolTip1.SetToolTip(Me.CBpC1, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpC1.UseVisualStyleBackColor = False
        Me.CBpC1.Visible = False
        Me.CBpA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpA.BackColor = System.Drawing.Color.Transparent
        Me.CBpA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA.Location = New System.Drawing.Point(188, 108)
        Me.CBpA.Name = "CBpA"
        Me.CBpA.Size = New System.Drawing.Size(33, 20)
        Me.CBpA.TabIndex = 31
        Me.CBpA.TabStop = False
        Me.CBpA.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.CBpA, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpA.UseVisualStyleBackColor = False
        Me.CBpA.Visible = False
        Me.CBrB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrB.BackColor = System.Drawing.Color.Transparent
        Me.CBrB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrB.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrB.Location = New System.Drawing.Point(126, 156)
        Me.CBrB.Name = "CBrB"
        Me.CBrB.Size = New System.Drawing.Size(34, 20)
        Me.CBrB.TabIndex = 50
        Me.CBrB.TabStop = False
        Me.CBrB.Tag = "5"
        Me.ToolTip1.SetToolTip(Me.CBrB, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrB.UseVisualStyleBackColor = False
        Me.CBrB.Visible = False
        Me.CBrA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrA.BackColor = System.Drawing.Color.Transparent
        Me.CBrA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrA.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrA.Location = New System.Drawing.Point(126, 108)
        Me.CBrA.Name = "CBrA"
        Me.CBrA.Size = New System.Drawing.Size(34, 20)
        Me.CBrA.TabIndex = 30
        Me.CBrA.TabStop = False
        Me.CBrA.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.CBrA, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrA.UseVisualStyleBackColor = False
        Me.CBrA.Visible = False
        Me.CBpB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpB.BackColor = System.Drawing.Color.Transparent
        Me.CBpB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB.Location = New System.Drawing.Point(188, 156)
        Me.CBpB.Name = "CBpB"
        Me.CBpB.Size = New System.Drawing.Size(33, 20)
        Me.CBpB.TabIndex = 51
        Me.CBpB.TabStop = False
        Me.CBpB.Tag = "5"
        Me.ToolTip1.SetToolTip(Me.CBpB, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpB.UseVisualStyleBackColor = False
        Me.CBpB.Visible = False
        Me.CBeA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeA.BackColor = System.Drawing.Color.Transparent
        Me.CBeA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeA.ForeColor = System.Drawing.Color.Navy
        Me.CBeA.Location = New System.Drawing.Point(607, 108)
        Me.CBeA.Name = "CBeA"
        Me.CBeA.Size = New System.Drawing.Size(31, 20)
        Me.CBeA.TabIndex = 39
        Me.CBeA.TabStop = False
        Me.CBeA.Tag = "3"
        Me.CBeA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeA, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeA.UseVisualStyleBackColor = False
        Me.CBeA.Visible = False
        Me.CBpA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpA2.BackColor = System.Drawing.Color.Transparent
        Me.CBpA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA2.Location = New System.Drawing.Point(188, 84)
        Me.CBpA2.Name = "CBpA2"
        Me.CBpA2.Size = New System.Drawing.Size(33, 20)
        Me.CBpA2.TabIndex = 21
        Me.CBpA2.TabStop = False
        Me.CBpA2.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.CBpA2, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpA2.UseVisualStyleBackColor = False
        Me.CBpA2.Visible = False
        Me.CBrB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrB1.BackColor = System.Drawing.Color.Transparent
        Me.CBrB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrB1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrB1.Location = New System.Drawing.Point(126, 132)
        Me.CBrB1.Name = "CBrB1"
        Me.CBrB1.Size = New System.Drawing.Size(34, 20)
        Me.CBrB1.TabIndex = 40
        Me.CBrB1.TabStop = False
        Me.CBrB1.Tag = "4"
        Me.ToolTip1.SetToolTip(Me.CBrB1, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrB1.UseVisualStyleBackColor = False
        Me.CBrB1.Visible = False
        Me.CBpB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpB1.BackColor = System.Drawing.Color.Transparent
        Me.CBpB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB1.Location = New System.Drawing.Point(188, 132)
        Me.CBpB1.Name = "CBpB1"
        Me.CBpB1.Size = New System.Drawing.Size(33, 20)
        Me.CBpB1.TabIndex = 41
        Me.CBpB1.TabStop = False
        Me.CBpB1.Tag = "4"
        Me.ToolTip1.SetToolTip(Me.CBpB1, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpB1.UseVisualStyleBackColor = False
        Me.CBpB1.Visible = False
        Me.CBrA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrA2.BackColor = System.Drawing.Color.Transparent
        Me.CBrA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrA2.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrA2.Location = New System.Drawing.Point(126, 84)
        Me.CBrA2.Name = "CBrA2"
        Me.CBrA2.Size = New System.Drawing.Size(34, 20)
        Me.CBrA2.TabIndex = 20
        Me.CBrA2.TabStop = False
        Me.CBrA2.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.CBrA2, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrA2.UseVisualStyleBackColor = False
        Me.CBrA2.Visible = False
        Me.CBeA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeA2.BackColor = System.Drawing.Color.Transparent
        Me.CBeA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA2.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeA2.ForeColor = System.Drawing.Color.Navy
        Me.CBeA2.Location = New System.Drawing.Point(607, 84)
        Me.CBeA2.Name = "CBeA2"
        Me.CBeA2.Size = New System.Drawing.Size(31, 20)
        Me.CBeA2.TabIndex = 29
        Me.CBeA2.TabStop = False
        Me.CBeA2.Tag = "2"
        Me.CBeA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeA2, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeA2.UseVisualStyleBackColor = False
        Me.CBeA2.Visible = False
        Me.CBeA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeA1.BackColor = System.Drawing.Color.Transparent
        Me.CBeA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeA1.ForeColor = System.Drawing.Color.Navy
        Me.CBeA1.Location = New System.Drawing.Point(607, 60)
        Me.CBeA1.Name = "CBeA1"
        Me.CBeA1.Size = New System.Drawing.Size(31, 20)
        Me.CBeA1.TabIndex = 19
        Me.CBeA1.TabStop = False
        Me.CBeA1.Tag = "1"
        Me.CBeA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeA1, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeA1.UseVisualStyleBackColor = False
        Me.CBeA1.Visible = False
        Me.CBeAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeAM.BackColor = System.Drawing.Color.Transparent
        Me.CBeAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeAM.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeAM.ForeColor = System.Drawing.Color.Navy
        Me.CBeAM.Location = New System.Drawing.Point(607, 36)
        Me.CBeAM.Name = "CBeAM"
        Me.CBeAM.Size = New System.Drawing.Size(31, 20)
        Me.CBeAM.TabIndex = 9
        Me.CBeAM.TabStop = False
        Me.CBeAM.Tag = "0"
        Me.CBeAM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeAM, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrisponde" & "nte")
        Me.CBeAM.UseVisualStyleBackColor = False
        Me.CBeAM.Visible = False
        Me.CBrA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrA1.BackColor = System.Drawing.Color.Transparent
        Me.CBrA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrA1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrA1.Location = New System.Drawing.Point(126, 60)
        Me.CBrA1.Name = "CBrA1"
        Me.CBrA1.Size = New System.Drawing.Size(34, 20)
        Me.CBrA1.TabIndex = 10
        Me.CBrA1.TabStop = False
        Me.CBrA1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.CBrA1, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrA1.UseVisualStyleBackColor = False
        Me.CBrA1.Visible = False
        Me.CBpA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpA1.BackColor = System.Drawing.Color.Transparent
        Me.CBpA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA1.Location = New System.Drawing.Point(188, 60)
        Me.CBpA1.Name = "CBpA1"
        Me.CBpA1.Size = New System.Drawing.Size(33, 20)
        Me.CBpA1.TabIndex = 11
        Me.CBpA1.TabStop = False
        Me.CBpA1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.CBpA1, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpA1.UseVisualStyleBackColor = False
        Me.CBpA1.Visible = False
        Me.CBrAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrAM.BackColor = System.Drawing.Color.Transparent
        Me.CBrAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrAM.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrAM.Location = New System.Drawing.Point(126, 36)
        Me.CBrAM.Name = "CBrAM"
        Me.CBrAM.Size = New System.Drawing.Size(34, 20)
        Me.CBrAM.TabIndex = 0
        Me.CBrAM.TabStop = False
        Me.CBrAM.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.CBrAM, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrAM.UseVisualStyleBackColor = False
        Me.CBrAM.Visible = False
        Me.CBpAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpAM.BackColor = System.Drawing.Color.Transparent
        Me.CBpAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpAM.Location = New System.Drawing.Point(188, 36)
        Me.CBpAM.Name = "CBpAM"
        Me.CBpAM.Size = New System.Drawing.Size(33, 20)
        Me.CBpAM.TabIndex = 1
        Me.CBpAM.TabStop = False
        Me.CBpAM.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.CBpAM, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpAM.UseVisualStyleBackColor = False
        Me.CBpAM.Visible = False
        Me.btnAbilit2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAbilit2.BackgroundImage = My.Resources.Resources.abirido
        Me.btnAbilit2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAbilit2.CausesValidation = False
        Me.btnAbilit2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAbilit2.FlatAppearance.BorderSize = 3
        Me.btnAbilit2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAbilit2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAbilit2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbilit2.Location = New System.Drawing.Point(740, 15)
        Me.btnAbilit2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAbilit2.Name = "btnAbilit2"
        Me.btnAbilit2.Size = New System.Drawing.Size(82, 64)
        Me.btnAbilit2.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnAbilit2, "Mostra 'Schema Abilitazioni' patente")
        Me.btnAbilit2.UseVisualStyleBackColor = False
        Me.btnAnnulla.AutoSize = True
        Me.btnAnnulla.BackColor = System.Drawing.Color.Transparent
        Me.btnAnnulla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAnnulla.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnulla.ForeColor = System.Drawing.Color.Black
        Me.btnAnnulla.Image = CType(componentResources.GetObject("btnAnnulla.Image"), System.Drawing.Image)
        Me.btnAnnulla.Location = New System.Drawing.Point(11, 467)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(79, 36)
        Me.btnAnnulla.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnAnnulla, "Torna indietro")
        Me.btnAnnulla.UseVisualStyleBackColor = False
        Me.btnAnteprima.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAnteprima.BackgroundImage = My.Resources.Resources.anteprima
        Me.btnAnteprima.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAnteprima.CausesValidation = False
        Me.btnAnteprima.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAnteprima.FlatAppearance.BorderSize = 3
        Me.btnAnteprima.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAnteprima.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAnteprima.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnteprima.Location = New System.Drawing.Point(100, 531)
        Me.btnAnteprima.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAnteprima.Name = "btnAnteprima"
        Me.btnAnteprima.Size = New System.Drawing.Size(63, 62)
        Me.btnAnteprima.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnAnteprima, "Visualizza l'anteprima di stampa")
        Me.btnAnteprima.UseVisualStyleBackColor = False
        Me.btnAbilitA.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAbilitA.BackgroundImage = My.Resources.Resources.abirido
        Me.btnAbilitA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAbilitA.CausesValidation = False
        Me.btnAbilitA.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAbilitA.FlatAppearance.BorderSize = 3
        Me.btnAbilitA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAbilitA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAbilitA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbilitA.Location = New System.Drawing.Point(568, 54)
        Me.btnAbilitA.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAbilitA.Name = "btnAbilitA"
        Me.btnAbilitA.Size = New System.Drawing.Size(82, 64)
        Me.btnAbilitA.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnAbilitA, "Mostra 'Schema Abilitazioni' patente")
        Me.btnAbilitA.UseVisualStyleBackColor = False
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(11, 35)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(81, 17)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "PAT. RICH."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(99, 35)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(106, 17)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = "TIPO CAMBIO"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(608, 35)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(197, 17)
        Me.Label52.TabIndex = 54
        Me.Label52.Text = "ABILITAZIONI POSSEDUTE"
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(387, 35)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(188, 17)
        Me.Label53.TabIndex = 57
        Me.Label53.Text = "ABILITAZIONI RICHIESTE"
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(253, 94)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(183, 17)
        Me.Label35.TabIndex = 65
        Me.Label35.Text = "VALIDITA'  (ANNI / MESI)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(135, 94)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 17)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = "DATA VISITA"
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(713, 94)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(187, 17)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "MODALITA' PAGAMENTO"
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(955, 94)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(157, 17)
        Me.Label43.TabIndex = 51
        Me.Label43.Text = "IDENT.  PAGAMENTO"
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Yellow
        Me.Label48.Location = New System.Drawing.Point(338, 119)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(46, 22)
        Me.Label48.TabIndex = 67
        Me.Label48.Text = "MM"
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(10, 94)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 17)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "COD. MED."
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Yellow
        Me.Label47.Location = New System.Drawing.Point(264, 119)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(36, 22)
        Me.Label47.TabIndex = 66
        Me.Label47.Text = "AA"
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(1001, 35)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(118, 17)
        Me.Label107.TabIndex = 69
        Me.Label107.Text = "PROTOC. PREC."
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(462, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 17)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "PRESCRIZIONI TECNICHE"
        Me.GroupInt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupInt.Controls.Add(Me.btnAbilit)
        Me.GroupInt.Controls.Add(Me.tippag)
        Me.GroupInt.Controls.Add(Me.datvis)
        Me.GroupInt.Controls.Add(Me.npatposs)
        Me.GroupInt.Controls.Add(Me.Label23)
        Me.GroupInt.Controls.Add(Me.cambio)
        Me.GroupInt.Controls.Add(Me.patrich)
        Me.GroupInt.Controls.Add(Me.PRESTECNICHE)
        Me.GroupInt.Controls.Add(Me.Label2)
        Me.GroupInt.Controls.Add(Me.protPrec)
        Me.GroupInt.Controls.Add(Me.Label107)
        Me.GroupInt.Controls.Add(Me.ValidiAA)
        Me.GroupInt.Controls.Add(Me.Label47)
        Me.GroupInt.Controls.Add(Me.codmed)
        Me.GroupInt.Controls.Add(Me.ValidiMM)
        Me.GroupInt.Controls.Add(Me.Label27)
        Me.GroupInt.Controls.Add(Me.Label48)
        Me.GroupInt.Controls.Add(Me.idpagass)
        Me.GroupInt.Controls.Add(Me.Label43)
        Me.GroupInt.Controls.Add(Me.Label46)
        Me.GroupInt.Controls.Add(Me.Label28)
        Me.GroupInt.Controls.Add(Me.Label35)
        Me.GroupInt.Controls.Add(Me.Label53)
        Me.GroupInt.Controls.Add(Me.Label52)
        Me.GroupInt.Controls.Add(Me.Label31)
        Me.GroupInt.Controls.Add(Me.AbiRich)
        Me.GroupInt.Controls.Add(Me.Label30)
        Me.GroupInt.Controls.Add(Me.abiPoss)
        Me.GroupInt.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupInt.ForeColor = System.Drawing.Color.Yellow
        Me.GroupInt.Location = New System.Drawing.Point(3, 364)
        Me.GroupInt.Name = "GroupInt"
        Me.GroupInt.Size = New System.Drawing.Size(1135, 151)
        Me.GroupInt.TabIndex = 2
        Me.GroupInt.TabStop = False
        Me.GroupInt.Text = " Dati Richiesta "
        Me.GroupInt.Visible = False
        Me.tippag.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tippag.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tippag.GotFocusColor = System.Drawing.Color.Yellow
        Me.tippag.Location = New System.Drawing.Point(698, 113)
        Me.tippag.LostFocusColor = System.Drawing.Color.White
        Me.tippag.MaxLength = 35
        Me.tippag.Name = "tippag"
        Me.tippag.ReadOnly = True
        Me.tippag.Size = New System.Drawing.Size(212, 25)
        Me.tippag.TabIndex = 12
        Me.datvis.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.datvis.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datvis.GotFocusColor = System.Drawing.Color.Yellow
        Me.datvis.Location = New System.Drawing.Point(135, 114)
        Me.datvis.LostFocusColor = System.Drawing.Color.White
        Me.datvis.MaxLength = 35
        Me.datvis.Name = "datvis"
        Me.datvis.ReadOnly = True
        Me.datvis.Size = New System.Drawing.Size(97, 25)
        Me.datvis.TabIndex = 8
        Me.npatposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatposs.Location = New System.Drawing.Point(237, 55)
        Me.npatposs.LostFocusColor = System.Drawing.Color.White
        Me.npatposs.MaxLength = 15
        Me.npatposs.Name = "npatposs"
        Me.npatposs.ReadOnly = True
        Me.npatposs.Size = New System.Drawing.Size(125, 25)
        Me.npatposs.TabIndex = 2
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(240, 35)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(102, 17)
        Me.Label23.TabIndex = 74
        Me.Label23.Text = "N° PAT. POSS."
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cambio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cambio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cambio.GotFocusColor = System.Drawing.Color.Yellow
        Me.cambio.Location = New System.Drawing.Point(101, 55)
        Me.cambio.LostFocusColor = System.Drawing.Color.White
        Me.cambio.MaxLength = 15
        Me.cambio.Name = "cambio"
        Me.cambio.ReadOnly = True
        Me.cambio.Size = New System.Drawing.Size(119, 25)
        Me.cambio.TabIndex = 1
        Me.patrich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.patrich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patrich.GotFocusColor = System.Drawing.Color.Yellow
        Me.patrich.Location = New System.Drawing.Point(13, 55)
        Me.patrich.LostFocusColor = System.Drawing.Color.White
        Me.patrich.MaxLength = 15
        Me.patrich.Name = "patrich"
        Me.patrich.ReadOnly = True
        Me.patrich.Size = New System.Drawing.Size(71, 25)
        Me.patrich.TabIndex = 0
        Me.PRESTECNICHE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PRESTECNICHE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTECNICHE.GotFocusColor = System.Drawing.Color.Yellow
        Me.PRESTECNICHE.Location = New System.Drawing.Point(455, 113)
        Me.PRESTECNICHE.LostFocusColor = System.Drawing.Color.White
        Me.PRESTECNICHE.MaxLength = 10
        Me.PRESTECNICHE.Name = "PRESTECNICHE"
        Me.PRESTECNICHE.ReadOnly = True
        Me.PRESTECNICHE.Size = New System.Drawing.Size(206, 25)
        Me.PRESTECNICHE.TabIndex = 11
        Me.protPrec.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protPrec.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protPrec.GotFocusColor = System.Drawing.Color.Yellow
        Me.protPrec.Location = New System.Drawing.Point(1001, 55)
        Me.protPrec.LostFocusColor = System.Drawing.Color.White
        Me.protPrec.MaxLength = 10
        Me.protPrec.Name = "protPrec"
        Me.protPrec.ReadOnly = True
        Me.protPrec.Size = New System.Drawing.Size(111, 25)
        Me.protPrec.TabIndex = 6
        Me.ValidiAA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ValidiAA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidiAA.GotFocusColor = System.Drawing.Color.Yellow
        Me.ValidiAA.Location = New System.Drawing.Point(302, 114)
        Me.ValidiAA.LostFocusColor = System.Drawing.Color.White
        Me.ValidiAA.MaxLength = 2
        Me.ValidiAA.Name = "ValidiAA"
        Me.ValidiAA.ReadOnly = True
        Me.ValidiAA.Size = New System.Drawing.Size(30, 25)
        Me.ValidiAA.TabIndex = 9
        Me.codmed.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codmed.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codmed.GotFocusColor = System.Drawing.Color.Yellow
        Me.codmed.Location = New System.Drawing.Point(13, 114)
        Me.codmed.LostFocusColor = System.Drawing.Color.White
        Me.codmed.MaxLength = 6
        Me.codmed.Name = "codmed"
        Me.codmed.ReadOnly = True
        Me.codmed.Size = New System.Drawing.Size(89, 25)
        Me.codmed.TabIndex = 7
        Me.ValidiMM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ValidiMM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidiMM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ValidiMM.Location = New System.Drawing.Point(387, 114)
        Me.ValidiMM.LostFocusColor = System.Drawing.Color.White
        Me.ValidiMM.MaxLength = 2
        Me.ValidiMM.Name = "ValidiMM"
        Me.ValidiMM.ReadOnly = True
        Me.ValidiMM.Size = New System.Drawing.Size(30, 25)
        Me.ValidiMM.TabIndex = 10
        Me.idpagass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idpagass.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idpagass.GotFocusColor = System.Drawing.Color.Yellow
        Me.idpagass.Location = New System.Drawing.Point(956, 114)
        Me.idpagass.LostFocusColor = System.Drawing.Color.White
        Me.idpagass.MaxLength = 20
        Me.idpagass.Name = "idpagass"
        Me.idpagass.ReadOnly = True
        Me.idpagass.Size = New System.Drawing.Size(159, 25)
        Me.idpagass.TabIndex = 13
        Me.AbiRich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AbiRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiRich.GotFocusColor = System.Drawing.Color.Yellow
        Me.AbiRich.Location = New System.Drawing.Point(390, 55)
        Me.AbiRich.LostFocusColor = System.Drawing.Color.White
        Me.AbiRich.MaxLength = 10
        Me.AbiRich.Name = "AbiRich"
        Me.AbiRich.ReadOnly = True
        Me.AbiRich.Size = New System.Drawing.Size(185, 25)
        Me.AbiRich.TabIndex = 3
        Me.abiPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abiPoss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abiPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.abiPoss.Location = New System.Drawing.Point(611, 55)
        Me.abiPoss.LostFocusColor = System.Drawing.Color.White
        Me.abiPoss.MaxLength = 10
        Me.abiPoss.Name = "abiPoss"
        Me.abiPoss.ReadOnly = True
        Me.abiPoss.Size = New System.Drawing.Size(191, 25)
        Me.abiPoss.TabIndex = 4
        Me.GroupRinn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupRinn.Controls.Add(Me.btnAbilit3)
        Me.GroupRinn.Controls.Add(Me.newscadr)
        Me.GroupRinn.Controls.Add(Me.Label50)
        Me.GroupRinn.Controls.Add(Me.scadpossr)
        Me.GroupRinn.Controls.Add(Me.Label61)
        Me.GroupRinn.Controls.Add(Me.tippagr)
        Me.GroupRinn.Controls.Add(Me.datvisr)
        Me.GroupRinn.Controls.Add(Me.npatpossr)
        Me.GroupRinn.Controls.Add(Me.Label44)
        Me.GroupRinn.Controls.Add(Me.prestecnicher)
        Me.GroupRinn.Controls.Add(Me.Label45)
        Me.GroupRinn.Controls.Add(Me.emipossr)
        Me.GroupRinn.Controls.Add(Me.Label49)
        Me.GroupRinn.Controls.Add(Me.codmedr)
        Me.GroupRinn.Controls.Add(Me.Label54)
        Me.GroupRinn.Controls.Add(Me.idpagassr)
        Me.GroupRinn.Controls.Add(Me.Label56)
        Me.GroupRinn.Controls.Add(Me.Label57)
        Me.GroupRinn.Controls.Add(Me.Label58)
        Me.GroupRinn.Controls.Add(Me.recapitor)
        Me.GroupRinn.Controls.Add(Me.Label60)
        Me.GroupRinn.Controls.Add(Me.Label62)
        Me.GroupRinn.Controls.Add(Me.abipossr)
        Me.GroupRinn.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupRinn.ForeColor = System.Drawing.Color.Yellow
        Me.GroupRinn.Location = New System.Drawing.Point(3, 364)
        Me.GroupRinn.Name = "GroupRinn"
        Me.GroupRinn.Size = New System.Drawing.Size(1135, 151)
        Me.GroupRinn.TabIndex = 2
        Me.GroupRinn.TabStop = False
        Me.GroupRinn.Text = " Dati Richiesta "
        Me.GroupRinn.Visible = False
        Me.newscadr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.newscadr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newscadr.GotFocusColor = System.Drawing.Color.Yellow
        Me.newscadr.Location = New System.Drawing.Point(450, 113)
        Me.newscadr.LostFocusColor = System.Drawing.Color.White
        Me.newscadr.MaxLength = 35
        Me.newscadr.Name = "newscadr"
        Me.newscadr.ReadOnly = True
        Me.newscadr.Size = New System.Drawing.Size(97, 25)
        Me.newscadr.TabIndex = 10
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(448, 93)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(108, 17)
        Me.Label50.TabIndex = 78
        Me.Label50.Text = "NUOVA SCAD."
        Me.scadpossr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.scadpossr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadpossr.GotFocusColor = System.Drawing.Color.Yellow
        Me.scadpossr.Location = New System.Drawing.Point(259, 55)
        Me.scadpossr.LostFocusColor = System.Drawing.Color.White
        Me.scadpossr.MaxLength = 10
        Me.scadpossr.Name = "scadpossr"
        Me.scadpossr.ReadOnly = True
        Me.scadpossr.Size = New System.Drawing.Size(83, 25)
        Me.scadpossr.TabIndex = 2
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(256, 35)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(88, 17)
        Me.Label61.TabIndex = 76
        Me.Label61.Text = "SCADENZA"
        Me.tippagr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tippagr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tippagr.GotFocusColor = System.Drawing.Color.Yellow
        Me.tippagr.Location = New System.Drawing.Point(725, 54)
        Me.tippagr.LostFocusColor = System.Drawing.Color.White
        Me.tippagr.MaxLength = 35
        Me.tippagr.Name = "tippagr"
        Me.tippagr.ReadOnly = True
        Me.tippagr.Size = New System.Drawing.Size(212, 25)
        Me.tippagr.TabIndex = 5
        Me.datvisr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.datvisr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datvisr.GotFocusColor = System.Drawing.Color.Yellow
        Me.datvisr.Location = New System.Drawing.Point(117, 114)
        Me.datvisr.LostFocusColor = System.Drawing.Color.White
        Me.datvisr.MaxLength = 35
        Me.datvisr.Name = "datvisr"
        Me.datvisr.ReadOnly = True
        Me.datvisr.Size = New System.Drawing.Size(97, 25)
        Me.datvisr.TabIndex = 8
        Me.npatpossr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatpossr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatpossr.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatpossr.Location = New System.Drawing.Point(14, 55)
        Me.npatpossr.LostFocusColor = System.Drawing.Color.White
        Me.npatpossr.MaxLength = 15
        Me.npatpossr.Name = "npatpossr"
        Me.npatpossr.ReadOnly = True
        Me.npatpossr.Size = New System.Drawing.Size(125, 25)
        Me.npatpossr.TabIndex = 0
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(17, 35)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(102, 17)
        Me.Label44.TabIndex = 74
        Me.Label44.Text = "N° PAT. POSS."
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.prestecnicher.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.prestecnicher.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prestecnicher.GotFocusColor = System.Drawing.Color.Yellow
        Me.prestecnicher.Location = New System.Drawing.Point(230, 113)
        Me.prestecnicher.LostFocusColor = System.Drawing.Color.White
        Me.prestecnicher.MaxLength = 10
        Me.prestecnicher.Name = "prestecnicher"
        Me.prestecnicher.ReadOnly = True
        Me.prestecnicher.Size = New System.Drawing.Size(206, 25)
        Me.prestecnicher.TabIndex = 9
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(237, 93)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(188, 17)
        Me.Label45.TabIndex = 70
        Me.Label45.Text = "PRESCRIZIONI TECNICHE"
        Me.emipossr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.emipossr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emipossr.GotFocusColor = System.Drawing.Color.Yellow
        Me.emipossr.Location = New System.Drawing.Point(157, 55)
        Me.emipossr.LostFocusColor = System.Drawing.Color.White
        Me.emipossr.MaxLength = 10
        Me.emipossr.Name = "emipossr"
        Me.emipossr.ReadOnly = True
        Me.emipossr.Size = New System.Drawing.Size(83, 25)
        Me.emipossr.TabIndex = 1
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(156, 35)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(87, 17)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "EMISSIONE"
        Me.codmedr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codmedr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codmedr.GotFocusColor = System.Drawing.Color.Yellow
        Me.codmedr.Location = New System.Drawing.Point(13, 114)
        Me.codmedr.LostFocusColor = System.Drawing.Color.White
        Me.codmedr.MaxLength = 6
        Me.codmedr.Name = "codmedr"
        Me.codmedr.ReadOnly = True
        Me.codmedr.Size = New System.Drawing.Size(89, 25)
        Me.codmedr.TabIndex = 7
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(10, 94)
    End Sub

#End Region

End Class
