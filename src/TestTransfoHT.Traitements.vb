' Runs a form for recording a high-voltage transformer test. On load it fills the choice lists,
' reads manufacturer names from an Excel workbook and sets the received date. Changes to capacity
' or secondary voltage recompute rated currents and the designation string, and the DTR button
' derives tap voltages, scaled readings and deviations for both secondaries from the primary
' voltage and the RatioA factors. Numero sets the shared Col value, which the save path uses to
' choose the row it writes all fields to and the key under which it records the serial. Each Excel
' access starts its own Excel instance through the shared xlApp, xlBook and xlSheet references,
' then quits and clears them, so these calls must not overlap.
Imports Microsoft.Office.Interop
Partial Friend Class TestTransfoHT
    Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
    ''' <summary>
    ''' Shows the assembly file version as major.minor, set on load.
    ''' </summary>
    Public WithEvents Label2 As System.Windows.Forms.Label
#End Region

#Region "Chargement du formulaire et import des combobox"
    ''' <summary>
    ''' InitTestForm runs before ImportFabricant, and both must run before the user can choose
    ''' values. The received date is written as day/month/year without zero padding.
    ''' </summary>
    Private Sub TestTransfoHT_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Affichage du numero de version
        Label2.Text = "V:" & FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart & "." & FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart

        'Parametrage du formulaire
        InitTestForm() 'Rempli la feuille de resultat

        CreateExcelEntetesTransfoHT()


        'Import des rapports déjà validé
        CreerRefSerie()
        'Affiche le fichier des series (nom, date et taille)
        AboutSerial.DefInstance.Show()

        'Importation des Fabricants
        ImportFabricant()

        'Mis à la date du jour
        Me.Recu.Text = Day(Now) & "/" & Month(Now) & "/" & Year(Now)
    End Sub

    ''' <summary>
    ''' Fills every fixed choice list once. Calling it again would append duplicate items, since
    ''' nothing clears the lists first.
    ''' </summary>
    Public Sub InitTestForm()
        Dim i As Short
        ImportNema()

        'Numeros du registre des series (500 numeros)
        For i = 1 To 500
            ' Index 0 holds register number 1, so selecting it raises Numero's handler and sets
            ' Col to 1.
            Me.Numero.Items.Add(i)
        Next i
        Me.Numero.SelectedIndex = 0

        'Capacitees en KVA
        Me.Capacitee.Items.AddRange(New Object() {10, 15, 25, 50, 75, 100, 167})

        'Tensions secondaires
        Me.L1.Items.AddRange(New Object() {120, 240})
        ' L1 and L2 offer the same two voltages, so either secondary can be 120 or 240.
        Me.L2.Items.AddRange(New Object() {120, 240})

        'Date du jour
        Me.TesteLe.Items.Add(Day(Now) & "/" & Month(Now) & "/" & Year(Now))

        'Notes de 0 a 10 (10 : niveau d'huile optimal)
        For i = 0 To 10
            ' Each rating list holds the integers 0 to 10 in order, so an item's index equals its
            ' value.
            Me.Peinture.Items.Add(i)
            Me.BPC.Items.Add(i)
            Me.Huile.Items.Add(i)
            Me.Contaminants.Items.Add(i)
            Me.Niveau.Items.Add(i)
            Me.ChemineeHT.Items.Add(i)
            Me.ChemineeBT.Items.Add(i)
        Next i
    End Sub

    ''' <summary>
    ''' Str gives positive numbers a leading space, so the items run from " 1A" to " 26Z".
    ''' </summary>
    Public Function ImportNema()
        'Ajout des NEMA 
        Dim i As Object
        Dim k As String

        For i = 0 To 25
            k = Str(i + 1) & Chr(i + 65)
            Me.Nema.Items.Add(k)
        Next

        ' The text "1" is set directly and matches none of the items exactly.
        Me.Nema.Text = 1

    End Function

    ''' <summary>
    ''' Reads rows 1 to 500 of column 1 of the first sheet, skipping blank cells, so the list keeps
    ''' file order without gaps. The sheet rename is never saved.
    ''' </summary>
    Public Function ImportFabricant()
        'Recupere les fabricants listés dans le fichiers bin
        xlApp = New Excel.Application
        xlBook = xlApp.Workbooks.Open(Microsoft.VisualBasic.Compatibility.VB6.Support.GetPath & "\Bin\Fabricants.bin", , False, , , , , , , True)
        xlSheet = xlBook.Worksheets(1)

        With xlSheet
            'Affectation des intervalles ou doit se trouver le champs fabricant
            .Name = "Fabricant"
            Dim i As Object
            Dim txt As String
            'Defini la plage ou sont lues les informations  
            For i = 1 To 500
                'Lecture des données presente dans les cellules

                'Colonne 1
                txt = CStr(.Cells(i, 1))
                If txt <> "" Then Me.Fabricant.Items.Add(txt)
            Next i
        End With
        xlApp.Quit()

        'Ajout des NEMA 
        Me.Nema.Text = 1
        xlRang = Nothing
        xlSheet = Nothing
        xlBook = Nothing
        xlApp = Nothing

    End Function

    ''' <summary>
    ''' Appends the typed name to the list with no duplicate check, then writes it into the first
    ''' blank cell among rows 1 to 500. If all 500 are filled, the file is saved unchanged.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        'Ajoute le Fabricant à la liste et au fichier des fabricants
        If Trim(Me.Fabricant.Text) = "" Then Exit Sub
        Me.Fabricant.Items.Add(Me.Fabricant.Text)

        xlApp = New Excel.Application
        xlBook = xlApp.Workbooks.Open(Microsoft.VisualBasic.Compatibility.VB6.Support.GetPath & "\Bin\Fabricants.bin", , False, , , , , , , True)
        xlSheet = xlBook.Worksheets(1)
        With xlSheet
            Dim i As Short
            'Premiere ligne vide des 500 lues par ImportFabricant
            For i = 1 To 500
                If CStr(.Cells(i, 1)) = "" Then
                    .Cells(i, 1) = Me.Fabricant.Text
                    Exit For
                End If
            Next i
        End With
        xlBook.Save()
        xlApp.Quit()
        xlRang = Nothing
        xlSheet = Nothing
        xlBook = Nothing
        xlApp = Nothing
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, so closing this form exits the application.
    ''' </summary>
    Private Sub TestTransfoHT_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim Cancel As Short = eventArgs.Cancel
        End

        eventArgs.Cancel = Cancel
    End Sub
#End Region

#Region "Lancement du processus de test sur le changement d'état de la primaire de la transfo"
    ''' <summary>
    ''' A selected item that Val reads as 0 leaves the designation unchanged.
    ''' </summary>
    Private Sub L2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles L2.SelectedIndexChanged
        If Val(Microsoft.VisualBasic.Compatibility.VB6.GetItemString(Me.L2, Me.L2.SelectedIndex)) = 0 Then Exit Sub
        Designation.Text = GetDesignation()
    End Sub

    ''' <summary>
    ''' Example: 25 kVA with Primaire 14400, L1 120 and L2 240 gives 1.74A, 208.33A and 104.17A.
    ''' </summary>
    Private Sub Capacitee_Changed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Capacitee.SelectedIndexChanged, Capacitee.TextChanged
        ' Comme pour L2, une capacitée nulle arrête avant tout calcul (InitializeComponent la met à "0").
        Dim Puissance As Double = Val(Me.Capacitee.Text) * 1000
        If Puissance = 0 Then Exit Sub
        'Courant nominal de chaque enroulement : KVA * 1000 / tension
        Label5.Text = Format(Puissance / Val(Primaire.Text), "0.00") & "A"
        Label3.Text = Format(Puissance / Val(L1.Text), "0.00") & "A"
        Label4.Text = Format(Puissance / Val(L2.Text), "0.00") & "A"
        Designation.Text = GetDesignation()
    End Sub

    ''' <summary>
    ''' Returns Nothing after the message when the capacity is "0". Right keeps the last three
    ''' digits, so 25 becomes 025. Primaire 14400, L1 120 and L2 240 give
    ''' HV-POL-025-14.4--120-240-N, with the decimal separator taken from the current culture.
    ''' </summary>
    Public Function GetDesignation() As String
        If Me.Capacitee.Text = "0" Then
            MsgBox("Capacitée non sélectionée", MsgBoxStyle.Critical, Me.Text)
            Exit Function
        End If
        GetDesignation = "HV-POL-" & Strings.Right("000" & Me.Capacitee.Text, 3) & "-" & Primaire.Text / 1000 & "--" & L1.Text & "-" & L2.Text & "-N"
    End Function
#End Region
#Region "Calcul et affichage du DTR"
    ''' <summary>
    ''' Prompts for the L1 reading first, then the L2 reading.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        CalculDTRL1()
        CalculDTRL2()
    End Sub

    ''' <summary>
    ''' Fills five tap voltages, asks for the measured L1 ratio and derives scaled readings and
    ''' deviations from it. Text fields are converted to numbers implicitly.
    ''' </summary>
    Public Function CalculDTRL1()
        L1PC1.Text = Primaire.Text * RatioA1
        L1PC2.Text = Primaire.Text * RatioA2
        L1PC3.Text = Primaire.Text * RatioA3
        L1PC4.Text = Primaire.Text * RatioA4
        L1PC5.Text = Primaire.Text * RatioA5

        ' The default offered is the nominal ratio, 14400 / 120 = 120. Cancelling returns "",
        ' which the next lines replace with that ratio.
        L1R3.Text = InputBox("Valeur meusurée L1", "Ajustement DTR", CStr(Val(Primaire.Text) / Val(L1.Text)))
        If L1R3.Text = "" Then
            L1R3.Text = CStr(Primaire.Text / L1.Text)
        End If

        ' R1 and R2 scale the unrounded reading; R4 and R5 scale the reading after the next line
        ' rounds it to three places.
        L1R1.Text = Math.Round(L1R3.Text * RatioA1, 3)
        L1R2.Text = Math.Round(L1R3.Text * RatioA2, 3)
        L1R3.Text = Math.Round(CDbl(L1R3.Text), 3)
        L1R4.Text = Math.Round(L1R3.Text * RatioA4, 3)
        L1R5.Text = Math.Round(L1R3.Text * RatioA5, 3)

        ' The deviation is the scaled reading minus the nominal ratio at that tap, tap voltage/L1,
        ' divided by the tap factor. With Primaire 14400, L1 120 and a measured 121, R1 is 127.05
        ' and D1 is (127.05 - 126) / 1.05 = 1, as is D3.
        L1D1.Text = Math.Round((L1R1.Text - (L1PC1.Text / L1.Text)) / RatioA1, 3)
        L1D2.Text = Math.Round((L1R2.Text - (L1PC2.Text / L1.Text)) / RatioA2, 3)
        L1D3.Text = Math.Round((L1R3.Text - (L1PC3.Text / L1.Text)) / RatioA3, 3)
        L1D4.Text = Math.Round((L1R4.Text - (L1PC4.Text / L1.Text)) / RatioA4, 3)
        L1D5.Text = Math.Round((L1R5.Text - (L1PC5.Text / L1.Text)) / RatioA5, 3)

        DTRL1.Text = "DTR L1=" & L1.Text
    End Function

    ''' <summary>
    ''' Works like CalculDTRL1, but on L2, and leaves the DTRL1 caption alone.
    ''' </summary>
    Public Function CalculDTRL2()
        L2PC1.Text = Primaire.Text * RatioA1
        L2PC2.Text = Primaire.Text * RatioA2
        L2PC3.Text = Primaire.Text * RatioA3
        L2PC4.Text = Primaire.Text * RatioA4
        L2PC5.Text = Primaire.Text * RatioA5

        ' With Primaire 14400 and L2 240, the default offered is 60.
        L2R3.Text = InputBox("Valeur meusurée L2", "Ajustement DTR", CStr(Val(Primaire.Text) / Val(L2.Text)))
        If L2R3.Text = "" Then
            L2R3.Text = CStr(Primaire.Text / L2.Text)
        End If

        L2R1.Text = Math.Round(L2R3.Text * RatioA1, 3)
        L2R2.Text = Math.Round(L2R3.Text * RatioA2, 3)
        L2R3.Text = Math.Round(CDbl(L2R3.Text), 3)
        L2R4.Text = Math.Round(L2R3.Text * RatioA4, 3)
        L2R5.Text = Math.Round(L2R3.Text * RatioA5, 3)

        ' For taps 1, 2, 4 and 5 the tap factor cancels, leaving reading minus Primaire/L2 before
        ' rounding. A reading of 61 with 14400 and 240 gives 1. Tap 3 divides the reading by
        ' RatioA3 instead.
        L2D1.Text = Math.Round((L2R1.Text - (L2PC1.Text / L2.Text)) / RatioA1, 3)
        L2D2.Text = Math.Round((L2R2.Text - (L2PC2.Text / L2.Text)) / RatioA2, 3)
        L2D3.Text = Math.Round((L2R3.Text - (L2PC3.Text / L2.Text)) / RatioA3, 3)
        L2D4.Text = Math.Round((L2R4.Text - (L2PC4.Text / L2.Text)) / RatioA4, 3)
        L2D5.Text = Math.Round((L2R5.Text - (L2PC5.Text / L2.Text)) / RatioA5, 3)
    End Function
#End Region

#Region "Gestiondes objets de texte de la page de résultat"
    ''' <summary>
    ''' Col is the register number: 7 targets sheet row 8 and serial key 7 when saving. Text that
    ''' Val cannot read gives 0.
    ''' </summary>
    Private Sub Numero_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Numero.SelectedIndexChanged, Numero.TextChanged
        Col = Val(Numero.Text)
    End Sub
    ''' <summary>
    ''' Keeps each typed primary voltage in the list once, so it can be chosen again later.
    ''' </summary>
    Private Sub Primaire_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Primaire.Leave
        If Not Me.Primaire.Items.Contains(Primaire.Text) Then Me.Primaire.Items.Add(Primaire.Text)
    End Sub
    Private Sub TesteLe_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TesteLe.TextChanged
        Recu.Text = TesteLe.Text
    End Sub
    ''' <summary>
    ''' Both the text and selection events copy the test date into Recu, so a typed or picked date
    ''' both reach the saved record.
    ''' </summary>
    Private Sub TesteLe_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TesteLe.SelectedIndexChanged
        Recu.Text = TesteLe.Text
    End Sub
#End Region

#Region "Sauvegarde du test"
    ''' <summary>
    ''' Close raises the Closing handler, which ends the program right after the save.
    ''' </summary>
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        'Sauvegarder et quitter
        EnregistrerTest()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes 49 columns into one row of the first sheet, overwriting any earlier content in that
    ''' row. Checkboxes are stored as 1 or 0.
    ''' </summary>
    Public Sub EnregistrerTest()
        'Ecrit le test sur la ligne Col + 1 de TransfosHT.xls (la ligne 1 porte les entetes)
        xlApp = New Excel.Application
        xlBook = xlApp.Workbooks.Open(Microsoft.VisualBasic.Compatibility.VB6.Support.GetPath & "\Datas\Bases\TransfosHT.xls", , False, , , , , , , True)
        xlSheet = xlBook.Worksheets(1)
        With xlSheet
            .Cells(Col + 1, 1) = Numero.Text
            .Cells(Col + 1, 2) = Capacitee.Text
            .Cells(Col + 1, 3) = Primaire.Text
            .Cells(Col + 1, 4) = L1.Text
            .Cells(Col + 1, 5) = L2.Text
            .Cells(Col + 1, 6) = TesteLe.Text
            .Cells(Col + 1, 7) = Fabricant.Text
            .Cells(Col + 1, 8) = Modele.Text
            .Cells(Col + 1, 9) = Serie.Text
            .Cells(Col + 1, 10) = Recu.Text
            .Cells(Col + 1, 11) = Designation.Text
            .Cells(Col + 1, 12) = Localisation.Text
            ' L1R3 is written twice, in columns 13 and 17.
            .Cells(Col + 1, 13) = L1R3.Text
            .Cells(Col + 1, 14) = L2R3.Text
            .Cells(Col + 1, 15) = L1R1.Text
            .Cells(Col + 1, 16) = L1R2.Text
            .Cells(Col + 1, 17) = L1R3.Text
            .Cells(Col + 1, 18) = L1R4.Text
            .Cells(Col + 1, 19) = L1R5.Text
            .Cells(Col + 1, 20) = L1PC1.Text
            .Cells(Col + 1, 21) = L1PC2.Text
            .Cells(Col + 1, 22) = L1PC3.Text
            .Cells(Col + 1, 23) = L1PC4.Text
            .Cells(Col + 1, 24) = L1PC5.Text
            .Cells(Col + 1, 25) = L1D1.Text
            .Cells(Col + 1, 26) = L1D2.Text
            .Cells(Col + 1, 27) = L1D3.Text
            .Cells(Col + 1, 28) = L1D4.Text
            .Cells(Col + 1, 29) = L1D5.Text
            .Cells(Col + 1, 30) = L2D1.Text
            .Cells(Col + 1, 31) = L2D2.Text
            .Cells(Col + 1, 32) = L2D3.Text
            .Cells(Col + 1, 33) = L2D4.Text
            .Cells(Col + 1, 34) = L2D5.Text
            .Cells(Col + 1, 35) = Peinture.Text
            .Cells(Col + 1, 36) = IIf(JointHT.Checked, 1, 0)
            .Cells(Col + 1, 37) = ChemineeHT.Text
            .Cells(Col + 1, 38) = IIf(JointBT.Checked, 1, 0)
            .Cells(Col + 1, 39) = ChemineeBT.Text
            .Cells(Col + 1, 40) = IIf(PresenceEau.Checked, 1, 0)
            .Cells(Col + 1, 41) = IIf(Arcs.Checked, 1, 0)
            .Cells(Col + 1, 42) = Huile.Text
            .Cells(Col + 1, 43) = "" 'Dommages physiques : aucun champ
            .Cells(Col + 1, 44) = Combo1.Text
            .Cells(Col + 1, 45) = Niveau.Text
            .Cells(Col + 1, 46) = Contaminants.Text
            .Cells(Col + 1, 47) = BPC.Text
            .Cells(Col + 1, 48) = IIf(JointBT.Checked, 1, 0)
            .Cells(Col + 1, 49) = ChemineeBT.Text
        End With
        xlBook.Save()
        xlApp.Quit()
        xlRang = Nothing
        xlSheet = Nothing
        xlBook = Nothing
        xlApp = Nothing

        'Inscrit la serie au registre
        EcrireINI(Microsoft.VisualBasic.Compatibility.VB6.Support.GetPath & "\serials.inf", "Serie", Str(Col), Serie.Text)
    End Sub
#End Region
    
End Class
