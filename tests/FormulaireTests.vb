Imports Xunit
Imports TransfoHTPoteau
Imports Microsoft.VisualBasic.Compatibility

' Les boutons et champs du formulaire, tel que Main le lance
Public Class FormulaireTests
    <Fact>
    Sub CalculDTRRemplitLesColonnesL1EtL2()
        Dim f = Formulaire()
        ' The two InputBoxes open in call order: L1 receives "121" and L2 receives "61". With
        ' Primaire 14400, L1 120 and L2 240, L2R1 is 61 × 1.05 = 64.05, and D1 is (64.05 −
        ' 15120/240) / 1.05 = 1.
        Repondre(AddressOf f.Command2.PerformClick, "121", "61")
        Assert.Equal("15120", f.L1PC1.Text)
        Assert.Equal("127.05", f.L1R1.Text)
        Assert.Equal("1", f.L1D1.Text)
        Assert.Equal("1", f.L1D3.Text)
        Assert.Equal("64.05", f.L2R1.Text)
        Assert.Equal("1", f.L2D1.Text)

        ' Empty answers fall back to the nominal ratios, 14400/120 = 120 and 14400/240 = 60, so
        ' every deviation is 0.
        Repondre(AddressOf f.Command2.PerformClick, "", "")
        Assert.Equal("120", f.L1R3.Text)
        Assert.Equal("0", f.L1D3.Text)
        Assert.Equal("60", f.L2R3.Text)
        'Transfo parfait : aucun ecart aux prises hors centre
        Assert.Equal({"0", "0", "0", "0"}, {f.L1D1.Text, f.L1D5.Text, f.L2D1.Text, f.L2D5.Text})
    End Sub

    <Fact>
    Sub PrimaireGardeChaqueTensionSaisieUneFois()
        Dim f = Formulaire()
        f.Primaire.Items.Clear()
        f.ActiveControl = f.Primaire
        ' Each partial entry changes Text without a Leave event, so only the final "13200" should
        ' be added.
        For Each Saisie In {"1", "13", "132", "1320", "13200"}
            f.Primaire.Text = Saisie
        Next
        f.ActiveControl = f.L1
        ' Re-entering and leaving with the same text must not add a duplicate.
        f.ActiveControl = f.Primaire
        f.Primaire.SelectedIndex = 0
        f.ActiveControl = f.L1
        Dim Liste = f.Primaire.Items.Cast(Of String)().ToArray()
        ' The default primary is restored after the snapshot, so later tests still compute with
        ' 14400.
        f.Primaire.Text = "14400"
        Assert.Equal({"13200"}, Liste)
    End Sub

    <Fact>
    Sub LaCapaciteeDonneLesCourantsEtLaDesignation()
        Dim f = Formulaire()
        f.Capacitee.SelectedIndex = f.Capacitee.Items.IndexOf(25)
        ' 25 kVA gives 25000/14400 = 1.736, shown as 1.74A, then 25000/120 = 208.33 and 25000/240
        ' = 104.17.
        Assert.Equal("1.74A", f.Label5.Text)
        Assert.Equal("208.33A", f.Label3.Text)
        Assert.Equal("104.17A", f.Label4.Text)
        Assert.Equal("HV-POL-025-14.4--120-240-N", f.Designation.Text)
    End Sub

    <Fact>
    Sub SansCapaciteeL2AvertitEtLaisseLaDesignationVide()
        Dim f = Formulaire()
        ' A Capacitee of "0" makes Capacitee_Changed exit at once, so only the L2 handler can
        ' reach GetDesignation.
        f.Capacitee.Text = "0"
        f.Designation.Text = ""
        ' Index 0 of L2 is 120, which is non-zero, so GetDesignation runs, and Repondre closes its
        ' warning box.
        Dim Vus = Repondre(Sub() f.L2.SelectedIndex = 0)
        Dim Designation = f.Designation.Text
        ' Index 1 of L2 (240) is restored for later tests, and Repondre also answers the second
        ' warning this raises.
        Repondre(Sub() f.L2.SelectedIndex = 1)
        Assert.Contains("Capacitée non sélectionée", Vus)
        Assert.Equal("", Designation)
    End Sub

    <Fact>
    Sub PlusAjouteLeFabricantALaListeEtAuFichier()
        Dim f = Formulaire()
        Dim Fichier = "Bin/Fabricants.bin"
        Dim Avant = IO.File.ReadAllBytes(Dossier(Fichier))
        Dim Nombre = f.Fabricant.Items.Count
        ' A name of only spaces fails the Trim check, so neither the list nor the file may change,
        ' byte for byte.
        f.Fabricant.Text = " "
        f.Command3.PerformClick()
        Assert.Equal(Nombre, f.Fabricant.Items.Count)
        Assert.Equal(Avant, IO.File.ReadAllBytes(Dossier(Fichier)))

        Dim Ligne = 0
        ' This finds the first row whose column 0 is absent, which is where Command3 should write.
        While Cellule(Fichier, Ligne, 0) IsNot Nothing
            Ligne += 1
        End While
        ' The Ticks suffix keeps the name unique across runs of the test.
        f.Fabricant.Text = "Fabricant " & Now.Ticks
        f.Command3.PerformClick()
        Assert.Contains(f.Fabricant.Text, f.Fabricant.Items.Cast(Of String)())
        Assert.Equal(f.Fabricant.Text, Cellule(Fichier, Ligne, 0))
    End Sub

    <Fact>
    Sub LaSauvegardeEcritLaLigneColPlusUnEtLaSerie()
        Dim f = Formulaire()
        Dim Classeur = "Datas/Bases/TransfosHT.xls"
        Try
            ' Index 4 holds item 5, so Col is 5 and the record goes to Excel row 6, which is
            ' 0-based row 5 here.
            f.Numero.SelectedIndex = 4
            f.Serie.Text = "S-" & Now.Ticks
            f.JointHT.Checked = True
            f.PresenceEau.Checked = False
            f.EnregistrerTest()
            Assert.Equal("Numéro", Cellule(Classeur, 0, 0))
            Assert.Equal("5", Cellule(Classeur, 5, 0))
            Assert.Equal(f.Serie.Text, Cellule(Classeur, 5, 8))
            ' Excel column 36 (index 35) holds JointHT as 1, and column 40 (index 39) holds
            ' PresenceEau as 0.
            Assert.Equal("1", Cellule(Classeur, 5, 35))
            Assert.Equal("0", Cellule(Classeur, 5, 39))
            Assert.Equal(f.ChemineeBT.Text, Cellule(Classeur, 5, 48))
            ' The serial is stored under the key Str(5), which is " 5".
            Assert.Equal(f.Serie.Text, LireINI(VB6.GetPath & "\serials.inf", "Serie", Str(5), ""))

            'Numero tape au clavier, sans choix dans la liste
            f.Numero.Text = "07"
            f.EnregistrerTest()
            ' Val("07") is 7, so the record goes to 0-based row 7, while the text "07" is kept as
            ' written and row 5 stays untouched.
            Assert.Equal("07", Cellule(Classeur, 7, 0))
            Assert.Equal("5", Cellule(Classeur, 5, 0))
        Finally
            ' Index 0 is reselected, which sets Col back to 1 for the other tests.
            f.Numero.SelectedIndex = 0
        End Try
    End Sub
End Class
