Imports Xunit
Imports NPOI.HSSF.UserModel
Imports TransfoHTPoteau

' Les classeurs du programme, a travers le remplacant d'Excel
Public Class ExcelTests
    <Fact>
    Sub ImportFabricantAjouteLesNomsEtSauteLesLignesVides()
        Dim f = Formulaire()
        Dim Fichier = Dossier("Bin/Fabricants.bin")
        ' The real file is kept in memory and written back in Finally, so later tests and the Plus
        ' button see it unchanged.
        Dim Original = IO.File.ReadAllBytes(Fichier)
        Try
            Dim Classeur As New HSSFWorkbook()
            Dim Feuille = Classeur.CreateSheet("Feuil1")
            Feuille.CreateRow(0).CreateCell(0).SetCellValue("Moloney")
            ' Row 1 is left absent, so the import must skip an empty Excel row 2 and still reach
            ' row 3.
            Feuille.CreateRow(2).CreateCell(0).SetCellValue("Pioneer")
            Using Flux = IO.File.Create(Fichier)
                Classeur.Write(Flux)
            End Using
            ' Loading already filled the list, so it is cleared to leave only what this import
            ' adds.
            f.Fabricant.Items.Clear()
            f.ImportFabricant()
            Assert.Equal({"Moloney", "Pioneer"}, f.Fabricant.Items.Cast(Of String)())
        Finally
            IO.File.WriteAllBytes(Fichier, Original)
        End Try
    End Sub

    <Fact>
    Sub UpdateTableNemAEcritLaListeNema()
        Dim f = Formulaire()
        UpdateTableNemA()
        ' The 26 Nema items must land in rows 0 to 25, with nothing in row 26.
        Assert.Equal(f.Nema.Items(0).ToString(), Cellule("Bin/nema.bin", 0, 0))
        Assert.Equal(f.Nema.Items(25).ToString(), Cellule("Bin/nema.bin", 25, 0))
        Assert.Null(Cellule("Bin/nema.bin", 26, 0))
    End Sub

    <Fact>
    Sub UpdateTableCapaciteeEcritLesCapacitees()
        UpdateTableCapacitee()
        ' Row 0 holds "0001" and "KVA", and row 999 holds "1000", so the table is expected to hold
        ' 1000 rows of 4-digit values.
        Assert.Equal("0001", Cellule("Bin/capacitées.bin", 0, 0))
        Assert.Equal("KVA", Cellule("Bin/capacitées.bin", 0, 1))
        Assert.Equal("1000", Cellule("Bin/capacitées.bin", 999, 0))
    End Sub
End Class
