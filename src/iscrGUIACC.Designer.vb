Partial Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iscrGUIACC))
        Me.BASE = New System.Windows.Forms.Panel()
        Me.btnTS = New System.Windows.Forms.Button()
        Me.btnAcc = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmStampe = New System.Windows.Forms.Button()
        Me.btmNote = New System.Windows.Forms.Button()
        Me.btmTrasm = New System.Windows.Forms.Button()
        Me.schede = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupGA = New System.Windows.Forms.GroupBox()
        Me.MostraRegistri = New System.Windows.Forms.Button()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.propat = New System.Windows.Forms.MaskedTextBox()
        Me.datemi = New GarbeTo.MiaData()
        Me.nreg = New GarbeTo.MyTextBox()
        Me.datreg = New GarbeTo.MiaData()
        Me.lpropat = New System.Windows.Forms.Label()
        Me.ldatemi = New System.Windows.Forms.Label()
        Me.lnreg = New System.Windows.Forms.Label()
        Me.ldatreg = New System.Windows.Forms.Label()
        Me.btmModProt = New System.Windows.Forms.Button()
        Me.BtmConfProt = New System.Windows.Forms.Button()
        Me.Groupdocum = New System.Windows.Forms.GroupBox()
        Me.att51 = New System.Windows.Forms.Label()
        Me.filefoto = New System.Windows.Forms.Label()
        Me.scaddoc = New GarbeTo.MiaData()
        Me.rildoc = New GarbeTo.MiaData()
        Me.luogodoc = New GarbeTo.MyTextBox()
        Me.Ndoc = New GarbeTo.MyTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tipdoc = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.autoscuola = New System.Windows.Forms.GroupBox()
        Me.filefirma = New System.Windows.Forms.Label()
        Me.codicecandidato = New System.Windows.Forms.Label()
        Me.tipoiscr = New System.Windows.Forms.ComboBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datiscr = New GarbeTo.MiaData()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.nDia = New System.Windows.Forms.Button()
        Me.cDia = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.INDIEMAIL = New GarbeTo.MyTextBox()
        Me.btnCF = New System.Windows.Forms.Button()
        Me.azione = New System.Windows.Forms.Label()
        Me.CODCODF = New System.Windows.Forms.Label()
        Me.SESSO = New System.Windows.Forms.ComboBox()
        Me.datn = New GarbeTo.MiaData()
        Me.Ntel2 = New GarbeTo.MyTextBox()
        Me.GroupScans = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.delfirma = New System.Windows.Forms.Button()
        Me.delfoto = New System.Windows.Forms.Button()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.Ntel1 = New GarbeTo.MyTextBox()
        Me.Dtel2 = New GarbeTo.MyTextBox()
        Me.Dtel1 = New GarbeTo.MyTextBox()
        Me.NCIVR = New GarbeTo.MyTextBox()
        Me.Indr = New GarbeTo.MyTextBox()
        Me.Topr = New GarbeTo.MyTextBox()
        Me.Capr = New GarbeTo.MyTextBox()
        Me.Locr = New GarbeTo.MyTextBox()
        Me.Codf = New GarbeTo.MyTextBox()
        Me.Loce = New GarbeTo.MyTextBox()
        Me.SiglaEst = New GarbeTo.MyTextBox()
        Me.Locn = New GarbeTo.MyTextBox()
        Me.Cittadi = New GarbeTo.MyTextBox()
        Me.Nom = New GarbeTo.MyTextBox()
        Me.cog = New GarbeTo.MyTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.BTMRECU = New System.Windows.Forms.Button()
        Me.PROVR = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.STAEST = New System.Windows.Forms.ComboBox()
        Me.PROVN = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.picDiacri = New System.Windows.Forms.PictureBox()
        Me.diacritico = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupGuiAcc = New System.Windows.Forms.GroupBox()
        Me.EMISSA3 = New GarbeTo.MiaData()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.NPATPOSSA3 = New GarbeTo.MyTextBox()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.EMISSA2 = New GarbeTo.MiaData()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.NPATPOSSA2 = New GarbeTo.MyTextBox()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.EMISSA1 = New GarbeTo.MiaData()
        Me.NPATPOSSA1 = New GarbeTo.MyTextBox()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.locea3 = New GarbeTo.MyTextBox()
        Me.siglaesta3 = New GarbeTo.MyTextBox()
        Me.locna3 = New GarbeTo.MyTextBox()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.staesta3 = New System.Windows.Forms.ComboBox()
        Me.provna3 = New System.Windows.Forms.ComboBox()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.natoila3 = New GarbeTo.MiaData()
        Me.noma3 = New GarbeTo.MyTextBox()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.locea2 = New GarbeTo.MyTextBox()
        Me.siglaesta2 = New GarbeTo.MyTextBox()
        Me.locna2 = New GarbeTo.MyTextBox()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.staesta2 = New System.Windows.Forms.ComboBox()
        Me.provna2 = New System.Windows.Forms.ComboBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.natoila2 = New GarbeTo.MiaData()
        Me.noma2 = New GarbeTo.MyTextBox()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.locea1 = New GarbeTo.MyTextBox()
        Me.siglaesta1 = New GarbeTo.MyTextBox()
        Me.locna1 = New GarbeTo.MyTextBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.staesta1 = New System.Windows.Forms.ComboBox()
        Me.provna1 = New System.Windows.Forms.ComboBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.natoila1 = New GarbeTo.MiaData()
        Me.noma1 = New GarbeTo.MyTextBox()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.gentut2 = New System.Windows.Forms.RadioButton()
        Me.gentut1 = New System.Windows.Forms.RadioButton()
        Me.loceT = New GarbeTo.MyTextBox()
        Me.siglaestT = New GarbeTo.MyTextBox()
        Me.locnT = New GarbeTo.MyTextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.staestT = New System.Windows.Forms.ComboBox()
        Me.provnT = New System.Windows.Forms.ComboBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Tnatoil = New GarbeTo.MiaData()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.nomgen = New GarbeTo.MyTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.abiposs = New GarbeTo.MyTextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.emiss = New GarbeTo.MiaData()
        Me.scad = New GarbeTo.MiaData()
        Me.luogo = New GarbeTo.MyTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.npatposs = New GarbeTo.MyTextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.panPagopa = New System.Windows.Forms.Panel()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.idRichPA = New GarbeTo.MyTextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.pagopa = New GarbeTo.MyTextBox()
        Me.btnGenIUV = New System.Windows.Forms.Button()
        Me.Abilitaz = New System.Windows.Forms.GroupBox()
        Me.btnVediAnnot = New System.Windows.Forms.Button()
        Me.PanAbilit = New System.Windows.Forms.Panel()
        Me.dataAM = New GarbeTo.MiaData()
        Me.ann5DE = New System.Windows.Forms.ComboBox()
        Me.ann4DE = New System.Windows.Forms.ComboBox()
        Me.ann5D1E = New System.Windows.Forms.ComboBox()
        Me.ann3DE = New System.Windows.Forms.ComboBox()
        Me.ann2DE = New System.Windows.Forms.ComboBox()
        Me.ann4D1E = New System.Windows.Forms.ComboBox()
        Me.ann1DE = New System.Windows.Forms.ComboBox()
        Me.dataDE = New GarbeTo.MiaData()
        Me.ann5CE = New System.Windows.Forms.ComboBox()
        Me.CBpDE = New System.Windows.Forms.CheckBox()
        Me.ann3D1E = New System.Windows.Forms.ComboBox()
        Me.ann2D1E = New System.Windows.Forms.ComboBox()
        Me.ann4CE = New System.Windows.Forms.ComboBox()
        Me.ann1D1E = New System.Windows.Forms.ComboBox()
        Me.dataD1E = New GarbeTo.MiaData()
        Me.ann5C1E = New System.Windows.Forms.ComboBox()
        Me.CBpD1E = New System.Windows.Forms.CheckBox()
        Me.ann3CE = New System.Windows.Forms.ComboBox()
        Me.ann2CE = New System.Windows.Forms.ComboBox()
        Me.ann4C1E = New System.Windows.Forms.ComboBox()
        Me.ann1CE = New System.Windows.Forms.ComboBox()
        Me.dataCE = New GarbeTo.MiaData()
        Me.CBpCE = New System.Windows.Forms.CheckBox()
        Me.ann3C1E = New System.Windows.Forms.ComboBox()
        Me.CBpBE = New System.Windows.Forms.CheckBox()
        Me.ann2C1E = New System.Windows.Forms.ComboBox()
        Me.CBpD = New System.Windows.Forms.CheckBox()
        Me.ann1C1E = New System.Windows.Forms.ComboBox()
        Me.CBpC1E = New System.Windows.Forms.CheckBox()
        Me.ann5BE = New System.Windows.Forms.ComboBox()
        Me.dataC1E = New GarbeTo.MiaData()
        Me.ann4BE = New System.Windows.Forms.ComboBox()
        Me.ann3BE = New System.Windows.Forms.ComboBox()
        Me.ann2BE = New System.Windows.Forms.ComboBox()
        Me.ann5D = New System.Windows.Forms.ComboBox()
        Me.ann1BE = New System.Windows.Forms.ComboBox()
        Me.dataBE = New GarbeTo.MiaData()
        Me.ann4D = New System.Windows.Forms.ComboBox()
        Me.ann3D = New System.Windows.Forms.ComboBox()
        Me.CBpD1 = New System.Windows.Forms.CheckBox()
        Me.ann2D = New System.Windows.Forms.ComboBox()
        Me.ann5D1 = New System.Windows.Forms.ComboBox()
        Me.ann1D = New System.Windows.Forms.ComboBox()
        Me.dataD = New GarbeTo.MiaData()
        Me.ann4D1 = New System.Windows.Forms.ComboBox()
        Me.ann3D1 = New System.Windows.Forms.ComboBox()
        Me.CBpC = New System.Windows.Forms.CheckBox()
        Me.ann2D1 = New System.Windows.Forms.ComboBox()
        Me.ann5C = New System.Windows.Forms.ComboBox()
        Me.ann1D1 = New System.Windows.Forms.ComboBox()
        Me.ann5B = New System.Windows.Forms.ComboBox()
        Me.dataD1 = New GarbeTo.MiaData()
        Me.ann4C = New System.Windows.Forms.ComboBox()
        Me.ann5C1 = New System.Windows.Forms.ComboBox()
        Me.ann3C = New System.Windows.Forms.ComboBox()
        Me.ann2C = New System.Windows.Forms.ComboBox()
        Me.ann4C1 = New System.Windows.Forms.ComboBox()
        Me.ann4B = New System.Windows.Forms.ComboBox()
        Me.ann1C = New System.Windows.Forms.ComboBox()
        Me.ann3C1 = New System.Windows.Forms.ComboBox()
        Me.dataC = New GarbeTo.MiaData()
        Me.ann5B1 = New System.Windows.Forms.ComboBox()
        Me.ann2C1 = New System.Windows.Forms.ComboBox()
        Me.ann3B = New System.Windows.Forms.ComboBox()
        Me.ann1C1 = New System.Windows.Forms.ComboBox()
        Me.dataC1 = New GarbeTo.MiaData()
        Me.CBpC1 = New System.Windows.Forms.CheckBox()
        Me.ann2B = New System.Windows.Forms.ComboBox()
        Me.ann4B1 = New System.Windows.Forms.ComboBox()
        Me.ann1B = New System.Windows.Forms.ComboBox()
        Me.CBpA = New System.Windows.Forms.CheckBox()
        Me.dataB = New GarbeTo.MiaData()
        Me.ann3B1 = New System.Windows.Forms.ComboBox()
        Me.CBpB = New System.Windows.Forms.CheckBox()
        Me.ann2B1 = New System.Windows.Forms.ComboBox()
        Me.ann1B1 = New System.Windows.Forms.ComboBox()
        Me.dataB1 = New GarbeTo.MiaData()
        Me.CBpA2 = New System.Windows.Forms.CheckBox()
        Me.ann5A = New System.Windows.Forms.ComboBox()
        Me.CBpB1 = New System.Windows.Forms.CheckBox()
        Me.dataA = New GarbeTo.MiaData()
        Me.ann4A = New System.Windows.Forms.ComboBox()
        Me.ann3A = New System.Windows.Forms.ComboBox()
        Me.ann2A = New System.Windows.Forms.ComboBox()
        Me.ann1A = New System.Windows.Forms.ComboBox()
        Me.dataA2 = New GarbeTo.MiaData()
        Me.ann5A2 = New System.Windows.Forms.ComboBox()
        Me.ann5A1 = New System.Windows.Forms.ComboBox()
        Me.ann4A2 = New System.Windows.Forms.ComboBox()
        Me.ann3A2 = New System.Windows.Forms.ComboBox()
        Me.ann4A1 = New System.Windows.Forms.ComboBox()
        Me.ann2A2 = New System.Windows.Forms.ComboBox()
        Me.ann5AM = New System.Windows.Forms.ComboBox()
        Me.ann3A1 = New System.Windows.Forms.ComboBox()
        Me.ann4AM = New System.Windows.Forms.ComboBox()
        Me.ann2A1 = New System.Windows.Forms.ComboBox()
        Me.ann1A1 = New System.Windows.Forms.ComboBox()
        Me.ann1A2 = New System.Windows.Forms.ComboBox()
        Me.dataA1 = New GarbeTo.MiaData()
        Me.ann3AM = New System.Windows.Forms.ComboBox()
        Me.CBpA1 = New System.Windows.Forms.CheckBox()
        Me.ann2AM = New System.Windows.Forms.ComboBox()
        Me.CBpAM = New System.Windows.Forms.CheckBox()
        Me.ann1AM = New System.Windows.Forms.ComboBox()
        Me.riccodtarga = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.tPatPoss = New GarbeTo.MyTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtidvariaz = New System.Windows.Forms.TextBox()
        Me.btnAddPr = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbcostrem = New System.Windows.Forms.ComboBox()
        Me.labTitolo = New System.Windows.Forms.Label()
        Me.dgPrezzi = New System.Windows.Forms.DataGridView()
        Me.dgDescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgModi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgImp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgMulti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCompr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgIdDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnModPr = New System.Windows.Forms.Button()
        Me.btnEliPr = New System.Windows.Forms.Button()
        Me.impoold = New System.Windows.Forms.TextBox()
        Me.cmbCausaliCod = New System.Windows.Forms.ComboBox()
        Me.dataaccold = New GarbeTo.MiaData()
        Me.txtCausale = New GarbeTo.MyTextBox()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.moti11 = New GarbeTo.MyTextBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.cost11 = New System.Windows.Forms.TextBox()
        Me.tabPrivacy = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnNotaInf = New System.Windows.Forms.Button()
        Me.privCb2no = New System.Windows.Forms.CheckBox()
        Me.privCb2ok = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.privCb1no = New System.Windows.Forms.CheckBox()
        Me.privCb1ok = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.txtNote = New GarbeTo.MyTextBox()
        Me.BASE.SuspendLayout()
        Me.schede.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupGA.SuspendLayout()
        Me.Groupdocum.SuspendLayout()
        Me.autoscuola.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        Me.GroupScans.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupGuiAcc.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.panPagopa.SuspendLayout()
        Me.Abilitaz.SuspendLayout()
        Me.PanAbilit.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgPrezzi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPrivacy.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.attesa.SuspendLayout()
        Me.SuspendLayout()
        '
        'BASE
        '
        Me.BASE.BackColor = System.Drawing.Color.Navy
        Me.BASE.Controls.Add(Me.btnTS)
        Me.BASE.Controls.Add(Me.btnAcc)
        Me.BASE.Controls.Add(Me.Button3)
        Me.BASE.Controls.Add(Me.btmback)
        Me.BASE.Controls.Add(Me.btmconf)
        Me.BASE.Controls.Add(Me.btmStampe)
        Me.BASE.Controls.Add(Me.btmNote)
        Me.BASE.Controls.Add(Me.btmTrasm)
        Me.BASE.Controls.Add(Me.schede)
        Me.BASE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BASE.Location = New System.Drawing.Point(0, 0)
        Me.BASE.Name = "BASE"
        Me.BASE.Size = New System.Drawing.Size(1156, 687)
        Me.BASE.TabIndex = 20
        '
        'btnTS
        '
        Me.btnTS.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnTS.BackgroundImage = My.Resources.Resources.cie
        Me.btnTS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnTS.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTS.FlatAppearance.BorderSize = 3
        Me.btnTS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTS.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTS.ForeColor = System.Drawing.Color.Black
        Me.btnTS.Location = New System.Drawing.Point(1080, 110)
        Me.btnTS.Name = "btnTS"
        Me.btnTS.Size = New System.Drawing.Size(68, 68)
        Me.btnTS.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnTS, "Preleva i dati dalla CIE o Tessera Sanitaria")
        Me.btnTS.UseVisualStyleBackColor = False
        '
        'btnAcc
        '
        Me.btnAcc.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAcc.BackgroundImage = My.Resources.Resources.euro2
        Me.btnAcc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAcc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAcc.FlatAppearance.BorderSize = 3
        Me.btnAcc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAcc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAcc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAcc.Location = New System.Drawing.Point(1080, 398)
        Me.btnAcc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnAcc.Name = "btnAcc"
        Me.btnAcc.Size = New System.Drawing.Size(68, 68)
        Me.btnAcc.TabIndex = 6
        Me.btnAcc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnAcc, "Gestione Acconti")
        Me.btnAcc.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button3.BackgroundImage = My.Resources.Resources.cercaportale
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 3
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(1080, 38)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 68)
        Me.Button3.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button3, "Recupera dati anagrafici e patente dal C.E.D.  per soggetti patentati")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'btmback
        '
        Me.btmback.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmback.BackgroundImage = My.Resources.Resources.annulla
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmback.CausesValidation = False
        Me.btmback.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmback.FlatAppearance.BorderSize = 3
        Me.btmback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmback.Location = New System.Drawing.Point(1080, 616)
        Me.btmback.Margin = New System.Windows.Forms.Padding(0)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(68, 68)
        Me.btmback.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btmback, "Annulla scartando le eventuali modifche apportate")
        Me.btmback.UseVisualStyleBackColor = False
        '
        'btmconf
        '
        Me.btmconf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmconf.BackgroundImage = My.Resources.Resources.conferma
        Me.btmconf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmconf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmconf.FlatAppearance.BorderSize = 3
        Me.btmconf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmconf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmconf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmconf.Location = New System.Drawing.Point(1080, 512)
        Me.btmconf.Margin = New System.Windows.Forms.Padding(0)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(68, 68)
        Me.btmconf.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btmconf, "Salva i dati e chiude l'anagrafica")
        Me.btmconf.UseVisualStyleBackColor = False
        '
        'btmStampe
        '
        Me.btmStampe.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmStampe.BackgroundImage = My.Resources.Resources.stampana
        Me.btmStampe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmStampe.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmStampe.FlatAppearance.BorderSize = 3
        Me.btmStampe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmStampe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmStampe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmStampe.Location = New System.Drawing.Point(1080, 254)
        Me.btmStampe.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmStampe.Name = "btmStampe"
        Me.btmStampe.Size = New System.Drawing.Size(68, 68)
        Me.btmStampe.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btmStampe, "Mostra le opzioni e modelli di stampa")
        Me.btmStampe.UseVisualStyleBackColor = False
        '
        'btmNote
        '
        Me.btmNote.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmNote.BackgroundImage = My.Resources.Resources.noteana
        Me.btmNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmNote.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmNote.FlatAppearance.BorderSize = 3
        Me.btmNote.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmNote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmNote.Location = New System.Drawing.Point(1080, 182)
        Me.btmNote.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmNote.Name = "btmNote"
        Me.btmNote.Size = New System.Drawing.Size(68, 68)
        Me.btmNote.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btmNote, "Mostra taccuino note per questo iscritto")
        Me.btmNote.UseVisualStyleBackColor = False
        '
        'btmTrasm
        '
        Me.btmTrasm.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmTrasm.BackgroundImage = My.Resources.Resources.trasm
        Me.btmTrasm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmTrasm.Enabled = False
        Me.btmTrasm.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmTrasm.FlatAppearance.BorderSize = 3
        Me.btmTrasm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmTrasm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmTrasm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmTrasm.Location = New System.Drawing.Point(1080, 326)
        Me.btmTrasm.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmTrasm.Name = "btmTrasm"
        Me.btmTrasm.Size = New System.Drawing.Size(68, 68)
        Me.btmTrasm.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btmTrasm, "Visualizza opzioni e servizi di comunicazione con il C.E.D. di Motorizzazione")
        Me.btmTrasm.UseVisualStyleBackColor = False
        '
        'schede
        '
        Me.schede.Controls.Add(Me.TabPage1)
        Me.schede.Controls.Add(Me.TabPage2)
        Me.schede.Controls.Add(Me.TabPage4)
        Me.schede.Controls.Add(Me.TabPage3)
        Me.schede.Controls.Add(Me.tabPrivacy)
        Me.schede.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schede.Location = New System.Drawing.Point(10, 12)
        Me.schede.Name = "schede"
        Me.schede.SelectedIndex = 0
        Me.schede.Size = New System.Drawing.Size(1061, 672)
        Me.schede.TabIndex = 15
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Navy
        Me.TabPage1.Controls.Add(Me.GroupGA)
        Me.TabPage1.Controls.Add(Me.Groupdocum)
        Me.TabPage1.Controls.Add(Me.autoscuola)
        Me.TabPage1.Controls.Add(Me.AnaRes)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Dati Iscrizione e Anagrafici   "
        '
        'GroupGA
        '
        Me.GroupGA.BackColor = System.Drawing.Color.Transparent
        Me.GroupGA.Controls.Add(Me.MostraRegistri)
        Me.GroupGA.Controls.Add(Me.Label233)
        Me.GroupGA.Controls.Add(Me.Label234)
        Me.GroupGA.Controls.Add(Me.btnAnnulla)
        Me.GroupGA.Controls.Add(Me.Label216)
        Me.GroupGA.Controls.Add(Me.Label217)
        Me.GroupGA.Controls.Add(Me.propat)
        Me.GroupGA.Controls.Add(Me.datemi)
        Me.GroupGA.Controls.Add(Me.nreg)
        Me.GroupGA.Controls.Add(Me.datreg)
        Me.GroupGA.Controls.Add(Me.lpropat)
        Me.GroupGA.Controls.Add(Me.ldatemi)
        Me.GroupGA.Controls.Add(Me.lnreg)
        Me.GroupGA.Controls.Add(Me.ldatreg)
        Me.GroupGA.Controls.Add(Me.btmModProt)
        Me.GroupGA.Controls.Add(Me.BtmConfProt)
        Me.GroupGA.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupGA.ForeColor = System.Drawing.Color.Yellow
        Me.GroupGA.Location = New System.Drawing.Point(280, 13)
        Me.GroupGA.Name = "GroupGA"
        Me.GroupGA.Size = New System.Drawing.Size(765, 149)
        Me.GroupGA.TabIndex = 1
        Me.GroupGA.TabStop = False
        Me.GroupGA.Text = " Protocollo Guida Accompagnata "
        '
        'MostraRegistri
        '
        Me.MostraRegistri.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MostraRegistri.BackgroundImage = My.Resources.Resources.cercaomo
        Me.MostraRegistri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MostraRegistri.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MostraRegistri.FlatAppearance.BorderSize = 3
        Me.MostraRegistri.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MostraRegistri.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MostraRegistri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MostraRegistri.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostraRegistri.ForeColor = System.Drawing.Color.Black
        Me.MostraRegistri.Location = New System.Drawing.Point(622, 73)
        Me.MostraRegistri.Name = "MostraRegistri"
        Me.MostraRegistri.Size = New System.Drawing.Size(55, 28)
        Me.MostraRegistri.TabIndex = 70
        Me.ToolTip1.SetToolTip(Me.MostraRegistri, "Visualizza numerazione registro")
        Me.MostraRegistri.UseVisualStyleBackColor = False
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.White
        Me.Label233.Location = New System.Drawing.Point(425, 60)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(62, 17)
        Me.Label233.TabIndex = 68
        Me.Label233.Text = "N° REG."
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.White
        Me.Label234.Location = New System.Drawing.Point(507, 59)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(96, 17)
        Me.Label234.TabIndex = 69
        Me.Label234.Text = "DATA REGIS."
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAnnulla
        '
        Me.btnAnnulla.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAnnulla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAnnulla.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAnnulla.FlatAppearance.BorderSize = 3
        Me.btnAnnulla.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAnnulla.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAnnulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnnulla.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnulla.ForeColor = System.Drawing.Color.Black
        Me.btnAnnulla.Image = CType(resources.GetObject("btnAnnulla.Image"), System.Drawing.Image)
        Me.btnAnnulla.Location = New System.Drawing.Point(704, 23)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(57, 29)
        Me.btnAnnulla.TabIndex = 4
        Me.btnAnnulla.UseVisualStyleBackColor = False
        Me.btnAnnulla.Visible = False
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.White
        Me.Label216.Location = New System.Drawing.Point(202, 58)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(102, 17)
        Me.Label216.TabIndex = 41
        Me.Label216.Text = "EMESSO IL"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.White
        Me.Label217.Location = New System.Drawing.Point(40, 57)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(108, 17)
        Me.Label217.TabIndex = 5
        Me.Label217.Text = "PROTOCOLLO"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'propat
        '
        Me.propat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.propat.Location = New System.Drawing.Point(42, 76)
        Me.propat.Mask = ">##??######"
        Me.propat.Name = "propat"
        Me.propat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.propat.Size = New System.Drawing.Size(106, 25)
        Me.propat.TabIndex = 0
        Me.propat.Visible = False
        '
        'datemi
        '
        Me.datemi.BackColor = System.Drawing.Color.Transparent
        Me.datemi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datemi.ForeColor = System.Drawing.Color.Black
        Me.datemi.Location = New System.Drawing.Point(205, 76)
        Me.datemi.Margin = New System.Windows.Forms.Padding(6)
        Me.datemi.Name = "datemi"
        Me.datemi.Size = New System.Drawing.Size(111, 31)
        Me.datemi.TabIndex = 1
        Me.datemi.Visible = False
        '
        'nreg
        '
        Me.nreg.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nreg.GotFocusColor = System.Drawing.Color.Yellow
        Me.nreg.Location = New System.Drawing.Point(428, 77)
        Me.nreg.LostFocusColor = System.Drawing.Color.White
        Me.nreg.Margin = New System.Windows.Forms.Padding(0)
        Me.nreg.MaxLength = 6
        Me.nreg.Name = "nreg"
        Me.nreg.Size = New System.Drawing.Size(61, 25)
        Me.nreg.TabIndex = 2
        Me.nreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nreg.Visible = False
        '
        'datreg
        '
        Me.datreg.BackColor = System.Drawing.Color.Transparent
        Me.datreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datreg.Location = New System.Drawing.Point(510, 76)
        Me.datreg.Margin = New System.Windows.Forms.Padding(0)
        Me.datreg.Name = "datreg"
        Me.datreg.Size = New System.Drawing.Size(109, 33)
        Me.datreg.TabIndex = 3
        Me.datreg.Visible = False
        '
        'lpropat
        '
        Me.lpropat.BackColor = System.Drawing.Color.White
        Me.lpropat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lpropat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpropat.ForeColor = System.Drawing.Color.Black
        Me.lpropat.Location = New System.Drawing.Point(42, 76)
        Me.lpropat.Name = "lpropat"
        Me.lpropat.Size = New System.Drawing.Size(106, 25)
        Me.lpropat.TabIndex = 0
        Me.lpropat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ldatemi
        '
        Me.ldatemi.BackColor = System.Drawing.Color.White
        Me.ldatemi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldatemi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldatemi.ForeColor = System.Drawing.Color.Black
        Me.ldatemi.Location = New System.Drawing.Point(205, 76)
        Me.ldatemi.Name = "ldatemi"
        Me.ldatemi.Size = New System.Drawing.Size(91, 25)
        Me.ldatemi.TabIndex = 1
        Me.ldatemi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnreg
        '
        Me.lnreg.BackColor = System.Drawing.Color.White
        Me.lnreg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lnreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnreg.ForeColor = System.Drawing.Color.Black
        Me.lnreg.Location = New System.Drawing.Point(428, 77)
        Me.lnreg.Name = "lnreg"
        Me.lnreg.Size = New System.Drawing.Size(61, 25)
        Me.lnreg.TabIndex = 2
        Me.lnreg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ldatreg
        '
        Me.ldatreg.BackColor = System.Drawing.Color.White
        Me.ldatreg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldatreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldatreg.ForeColor = System.Drawing.Color.Black
        Me.ldatreg.Location = New System.Drawing.Point(510, 76)
        Me.ldatreg.Name = "ldatreg"
        Me.ldatreg.Size = New System.Drawing.Size(89, 25)
        Me.ldatreg.TabIndex = 3
        Me.ldatreg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btmModProt
        '
        Me.btmModProt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmModProt.BackgroundImage = My.Resources.Resources.modifica
        Me.btmModProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmModProt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmModProt.FlatAppearance.BorderSize = 3
        Me.btmModProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmModProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmModProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmModProt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btmModProt.ForeColor = System.Drawing.Color.Black
        Me.btmModProt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btmModProt.Location = New System.Drawing.Point(704, 83)
        Me.btmModProt.Name = "btmModProt"
        Me.btmModProt.Size = New System.Drawing.Size(57, 57)
        Me.btmModProt.TabIndex = 5
        Me.btmModProt.UseVisualStyleBackColor = False
        '
        'BtmConfProt
        '
        Me.BtmConfProt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmConfProt.BackgroundImage = My.Resources.Resources.conferma
        Me.BtmConfProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtmConfProt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtmConfProt.FlatAppearance.BorderSize = 3
        Me.BtmConfProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtmConfProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtmConfProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtmConfProt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmConfProt.ForeColor = System.Drawing.Color.Black
        Me.BtmConfProt.Location = New System.Drawing.Point(704, 83)
        Me.BtmConfProt.Name = "BtmConfProt"
        Me.BtmConfProt.Size = New System.Drawing.Size(57, 57)
        Me.BtmConfProt.TabIndex = 5
        Me.BtmConfProt.UseVisualStyleBackColor = False
        Me.BtmConfProt.Visible = False
        '
        'Groupdocum
        '
        Me.Groupdocum.BackColor = System.Drawing.Color.Navy
        Me.Groupdocum.Controls.Add(Me.att51)
        Me.Groupdocum.Controls.Add(Me.filefoto)
        Me.Groupdocum.Controls.Add(Me.scaddoc)
        Me.Groupdocum.Controls.Add(Me.rildoc)
        Me.Groupdocum.Controls.Add(Me.luogodoc)
        Me.Groupdocum.Controls.Add(Me.Ndoc)
        Me.Groupdocum.Controls.Add(Me.Label25)
        Me.Groupdocum.Controls.Add(Me.Label24)
        Me.Groupdocum.Controls.Add(Me.Label23)
        Me.Groupdocum.Controls.Add(Me.Label22)
        Me.Groupdocum.Controls.Add(Me.tipdoc)
        Me.Groupdocum.Controls.Add(Me.Label21)
        Me.Groupdocum.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupdocum.ForeColor = System.Drawing.Color.Yellow
        Me.Groupdocum.Location = New System.Drawing.Point(6, 532)
        Me.Groupdocum.Name = "Groupdocum"
        Me.Groupdocum.Size = New System.Drawing.Size(1041, 94)
        Me.Groupdocum.TabIndex = 3
        Me.Groupdocum.TabStop = False
        Me.Groupdocum.Text = " Documento Riconoscimento "
        '
        'att51
        '
        Me.att51.AutoSize = True
        Me.att51.Location = New System.Drawing.Point(295, 15)
        Me.att51.Name = "att51"
        Me.att51.Size = New System.Drawing.Size(0, 24)
        Me.att51.TabIndex = 104
        Me.att51.Visible = False
        '
        'filefoto
        '
        Me.filefoto.AutoSize = True
        Me.filefoto.Location = New System.Drawing.Point(216, 25)
        Me.filefoto.Name = "filefoto"
        Me.filefoto.Size = New System.Drawing.Size(0, 24)
        Me.filefoto.TabIndex = 46
        Me.filefoto.Visible = False
        '
        'scaddoc
        '
        Me.scaddoc.BackColor = System.Drawing.Color.Transparent
        Me.scaddoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scaddoc.Location = New System.Drawing.Point(931, 55)
        Me.scaddoc.Margin = New System.Windows.Forms.Padding(6)
        Me.scaddoc.Name = "scaddoc"
        Me.scaddoc.Size = New System.Drawing.Size(99, 30)
        Me.scaddoc.TabIndex = 4
        '
        'rildoc
        '
        Me.rildoc.BackColor = System.Drawing.Color.Transparent
        Me.rildoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rildoc.Location = New System.Drawing.Point(449, 56)
        Me.rildoc.Margin = New System.Windows.Forms.Padding(4)
        Me.rildoc.Name = "rildoc"
        Me.rildoc.Size = New System.Drawing.Size(105, 30)
        Me.rildoc.TabIndex = 2
        '
        'luogodoc
        '
        Me.luogodoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.luogodoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luogodoc.GotFocusColor = System.Drawing.Color.Yellow
        Me.luogodoc.Location = New System.Drawing.Point(587, 55)
        Me.luogodoc.LostFocusColor = System.Drawing.Color.White
        Me.luogodoc.MaxLength = 45
        Me.luogodoc.Name = "luogodoc"
        Me.luogodoc.Size = New System.Drawing.Size(310, 25)
        Me.luogodoc.TabIndex = 3
        '
        'Ndoc
        '
        Me.Ndoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ndoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ndoc.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ndoc.Location = New System.Drawing.Point(254, 55)
        Me.Ndoc.LostFocusColor = System.Drawing.Color.White
        Me.Ndoc.MaxLength = 12
        Me.Ndoc.Name = "Ndoc"
        Me.Ndoc.Size = New System.Drawing.Size(169, 25)
        Me.Ndoc.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(928, 35)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 17)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "SCADE IL"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(584, 35)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(139, 17)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "ENTE DI RILASCIO"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(441, 35)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(113, 17)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "RILASCIATO IL"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(251, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(173, 17)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "NUMERO DOCUMENTO"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipdoc
        '
        Me.tipdoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipdoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipdoc.FormattingEnabled = True
        Me.tipdoc.ItemHeight = 17
        Me.tipdoc.Items.AddRange(New Object() {"*** SELEZIONARE ***", "CARTA D'IDENTITA'", "PASSAPORTO", "PATENTE DI GUIDA", "PATENTE NAUTICA", "PORTO D'ARMI", "LIBRETTO PENSIONE", "TESSERA RICONOSCIM."})
        Me.tipdoc.Location = New System.Drawing.Point(14, 55)
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.Size = New System.Drawing.Size(219, 25)
        Me.tipdoc.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(11, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(195, 17)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "DOCUMENTO POSSEDUTO"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'autoscuola
        '
        Me.autoscuola.BackColor = System.Drawing.Color.Transparent
        Me.autoscuola.Controls.Add(Me.filefirma)
        Me.autoscuola.Controls.Add(Me.codicecandidato)
        Me.autoscuola.Controls.Add(Me.tipoiscr)
        Me.autoscuola.Controls.Add(Me.codautos)
        Me.autoscuola.Controls.Add(Me.Label51)
        Me.autoscuola.Controls.Add(Me.Label3)
        Me.autoscuola.Controls.Add(Me.Label1)
        Me.autoscuola.Controls.Add(Me.datiscr)
        Me.autoscuola.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoscuola.ForeColor = System.Drawing.Color.Yellow
        Me.autoscuola.Location = New System.Drawing.Point(6, 13)
        Me.autoscuola.Name = "autoscuola"
        Me.autoscuola.Size = New System.Drawing.Size(266, 149)
        Me.autoscuola.TabIndex = 0
        Me.autoscuola.TabStop = False
        Me.autoscuola.Text = " Autoscuola e Iscrizione"
        '
        'filefirma
        '
        Me.filefirma.AutoSize = True
        Me.filefirma.Location = New System.Drawing.Point(133, 62)
        Me.filefirma.Name = "filefirma"
        Me.filefirma.Size = New System.Drawing.Size(0, 24)
        Me.filefirma.TabIndex = 48
        Me.filefirma.Visible = False
        '
        'codicecandidato
        '
        Me.codicecandidato.AutoSize = True
        Me.codicecandidato.Location = New System.Drawing.Point(127, 35)
        Me.codicecandidato.Name = "codicecandidato"
        Me.codicecandidato.Size = New System.Drawing.Size(21, 24)
        Me.codicecandidato.TabIndex = 42
        Me.codicecandidato.Text = "0"
        Me.codicecandidato.Visible = False
        '
        'tipoiscr
        '
        Me.tipoiscr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipoiscr.DropDownWidth = 240
        Me.tipoiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipoiscr.FormattingEnabled = True
        Me.tipoiscr.ItemHeight = 17
        Me.tipoiscr.Items.AddRange(New Object() {"GUIDA ACCOMPAGNATA"})
        Me.tipoiscr.Location = New System.Drawing.Point(14, 115)
        Me.tipoiscr.Name = "tipoiscr"
        Me.tipoiscr.Size = New System.Drawing.Size(243, 25)
        Me.tipoiscr.TabIndex = 2
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 17
        Me.codautos.Location = New System.Drawing.Point(183, 55)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(74, 25)
        Me.codautos.TabIndex = 1
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(11, 35)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(47, 17)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "DATA"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(11, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "TIPO ISCRIZIONE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(181, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "AUTOSC."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datiscr
        '
        Me.datiscr.BackColor = System.Drawing.Color.Transparent
        Me.datiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datiscr.ForeColor = System.Drawing.Color.Black
        Me.datiscr.Location = New System.Drawing.Point(14, 55)
        Me.datiscr.Margin = New System.Windows.Forms.Padding(0)
        Me.datiscr.Name = "datiscr"
        Me.datiscr.Size = New System.Drawing.Size(110, 29)
        Me.datiscr.TabIndex = 0
        '
        'AnaRes
        '
        Me.AnaRes.BackColor = System.Drawing.Color.Transparent
        Me.AnaRes.Controls.Add(Me.nDia)
        Me.AnaRes.Controls.Add(Me.cDia)
        Me.AnaRes.Controls.Add(Me.Label81)
        Me.AnaRes.Controls.Add(Me.Label12)
        Me.AnaRes.Controls.Add(Me.Label2)
        Me.AnaRes.Controls.Add(Me.INDIEMAIL)
        Me.AnaRes.Controls.Add(Me.btnCF)
        Me.AnaRes.Controls.Add(Me.azione)
        Me.AnaRes.Controls.Add(Me.CODCODF)
        Me.AnaRes.Controls.Add(Me.SESSO)
        Me.AnaRes.Controls.Add(Me.datn)
        Me.AnaRes.Controls.Add(Me.Ntel2)
        Me.AnaRes.Controls.Add(Me.GroupScans)
        Me.AnaRes.Controls.Add(Me.Ntel1)
        Me.AnaRes.Controls.Add(Me.Dtel2)
        Me.AnaRes.Controls.Add(Me.Dtel1)
        Me.AnaRes.Controls.Add(Me.NCIVR)
        Me.AnaRes.Controls.Add(Me.Indr)
        Me.AnaRes.Controls.Add(Me.Topr)
        Me.AnaRes.Controls.Add(Me.Capr)
        Me.AnaRes.Controls.Add(Me.Locr)
        Me.AnaRes.Controls.Add(Me.Codf)
        Me.AnaRes.Controls.Add(Me.Loce)
        Me.AnaRes.Controls.Add(Me.SiglaEst)
        Me.AnaRes.Controls.Add(Me.Locn)
        Me.AnaRes.Controls.Add(Me.Cittadi)
        Me.AnaRes.Controls.Add(Me.Nom)
        Me.AnaRes.Controls.Add(Me.cog)
        Me.AnaRes.Controls.Add(Me.Label42)
        Me.AnaRes.Controls.Add(Me.BTMRECU)
        Me.AnaRes.Controls.Add(Me.PROVR)
        Me.AnaRes.Controls.Add(Me.Label20)
        Me.AnaRes.Controls.Add(Me.STAEST)
        Me.AnaRes.Controls.Add(Me.PROVN)
        Me.AnaRes.Controls.Add(Me.Label19)
        Me.AnaRes.Controls.Add(Me.Label18)
        Me.AnaRes.Controls.Add(Me.Label17)
        Me.AnaRes.Controls.Add(Me.Label16)
        Me.AnaRes.Controls.Add(Me.Label15)
        Me.AnaRes.Controls.Add(Me.Label14)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
