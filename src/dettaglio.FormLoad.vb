' At load, sorts the text boxes and check boxes of PanAbilit into lists by their name prefix and
' suffix, taking them in TabIndex order. It then gathers those lists and some single controls into
' ordered collections. Finally it calls one read routine chosen by the text of vAzione. All
' collections are filled before that routine runs, and vmatrPatPData and vmatrANN are built in the
' same category order, so equal positions refer to the same category.
Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    Private Sub dettaglio_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Ordering by TabIndex makes each list follow the form's tab order. Every name is tested
        ' against every suffix, so one box could land in more than one list if its name matched
        ' several tests.
        For Each cToDasinistra In PanAbilit.Controls.OfType(Of MyTextBox)().OrderBy(Function(b) b.TabIndex)
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 2) = "AM" Then
                vmatrannAM.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 2) = "A1" Then
                vmatrannA1.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 2) = "A2" Then
                vmatrannA2.Add(cToDasinistra)
            End If
            ' Tests only the last character, so names ending in AM, A1 or A2 fail here and stay
            ' out of the plain A list.
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 1) = "A" Then
                vmatrannA.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 2) = "B1" Then
                vmatrannB1.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 1) = "B" Then
                vmatrannB.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 2) = "C1" Then
                vmatrannC1.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 1) = "C" Then
                vmatrannC.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 2) = "D1" Then
                vmatrannD1.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 1) = "D" Then
                vmatrannD.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 2) = "BE" Then
                vmatrannBE.Add(cToDasinistra)
            End If
            ' The three-character tests keep C1E and D1E boxes out of the CE and DE lists, because
            ' the last two characters of a C1E name are 1E, not CE.
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 3) = "C1E" Then
                vmatrannC1E.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 2) = "CE" Then
                vmatrannCE.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 3) = "D1E" Then
                vmatrannD1E.Add(cToDasinistra)
            End If
            If Strings.Left(cToDasinistra.Name, 3) = "ann" And Strings.Right(cToDasinistra.Name, 2) = "DE" Then
                vmatrannDE.Add(cToDasinistra)
            End If
        Next
        ' Fifteen entries in the order AM, A1, A2, A, B1, B, C1, C, D1, D, BE, C1E, CE, D1E, DE.
        ' vmatrANN below uses the same order, so index 3 is the A category in both.
        vmatrPatPData.Add(dataAM)
        vmatrPatPData.Add(dataA1)
        vmatrPatPData.Add(dataA2)
        vmatrPatPData.Add(dataA)
        vmatrPatPData.Add(dataB1)
        vmatrPatPData.Add(dataB)
        vmatrPatPData.Add(dataC1)
        vmatrPatPData.Add(dataC)
        vmatrPatPData.Add(dataD1)
        vmatrPatPData.Add(dataD)
        vmatrPatPData.Add(dataBE)
        vmatrPatPData.Add(dataC1E)
        vmatrPatPData.Add(dataCE)
        vmatrPatPData.Add(dataD1E)
        vmatrPatPData.Add(dataDE)
        vmatrANN.Add(vmatrannAM)
        vmatrANN.Add(vmatrannA1)
        vmatrANN.Add(vmatrannA2)
        vmatrANN.Add(vmatrannA)
        vmatrANN.Add(vmatrannB1)
        vmatrANN.Add(vmatrannB)
        vmatrANN.Add(vmatrannC1)
        vmatrANN.Add(vmatrannC)
        vmatrANN.Add(vmatrannD1)
        vmatrANN.Add(vmatrannD)
        vmatrANN.Add(vmatrannBE)
        vmatrANN.Add(vmatrannC1E)
        vmatrANN.Add(vmatrannCE)
        vmatrANN.Add(vmatrannD1E)
        vmatrANN.Add(vmatrannDE)

        ' Five controls, kept in the order cmann1 to cmann5.
        vmatrANNCcert.Add(cmann1)
        vmatrANNCcert.Add(cmann2)
        vmatrANNCcert.Add(cmann3)
        vmatrANNCcert.Add(cmann4)
        vmatrANNCcert.Add(cmann5)

        For Each cToDasinistra As CheckBox In PanAbilit.Controls.OfType(Of CheckBox).OrderBy(Function(b) b.TabIndex)
            ' Substring(0, 3) throws for a name shorter than three characters, so every check box
            ' in the panel needs at least that many. Boxes with other prefixes go into no list.
            If cToDasinistra.Name.ToString.Substring(0, 3) = "CBr" Then vmatrPatR.Add(cToDasinistra)
            If cToDasinistra.Name.ToString.Substring(0, 3) = "CBp" Then vmatrPatP.Add(cToDasinistra)
            If cToDasinistra.Name.ToString.Substring(0, 3) = "CBe" Then vmatrPatE.Add(cToDasinistra)
            If cToDasinistra.Name.ToString.Substring(0, 3) = "CBt" Then vmatrIndT.Add(cToDasinistra)
        Next

        ' Only the reader whose value matches the text runs. PATENTECQC and CQCCARD share
        ' leggiCQC, and any other text calls no reader, leaving only the lists filled.
        If vAzione.Text = "ESAME" Then
            leggiESAME()
        End If
        If vAzione.Text = "PATENTE" Then
            leggiPATENTE()
        End If
        If vAzione.Text = "RINNOVO" Then
            leggiRINNOVO()
        End If
        If vAzione.Text = "PATENTECQC" Or vAzione.Text = "CQCCARD" Then
            leggiCQC()
        End If
        If vAzione.Text = "CERTIFICATO" Then
            leggicertificato()
        End If


    End Sub


End Class
