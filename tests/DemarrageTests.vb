Imports Xunit
Imports TransfoHTPoteau

Public Class DemarrageTests
    <Fact>
    Sub LeChargementRemplitLeFormulaireEtCreeLeClasseur()
        Dim f = Formulaire()
        Assert.Equal("V:1.0", f.Label2.Text)
        Assert.Equal(26, f.Nema.Items.Count)
        Assert.Equal(Now.Day & "/" & Now.Month & "/" & Now.Year, f.Recu.Text)
        Assert.Equal(500, f.Numero.Items.Count)
        ' Numero starts on index 0, whose item is 1, and its handler copies Val of that text into
        ' Col.
        Assert.Equal(1S, Col)
        ' Formulaire deleted TransfosHT.xls before the form loaded, so these header cells in
        ' columns 0 and 48 show that loading rebuilt a 49-column header row.
        Assert.Equal("Numéro", Cellule("Datas/Bases/TransfosHT.xls", 0, 0))
        Assert.Equal("Cheminée secondaire", Cellule("Datas/Bases/TransfosHT.xls", 0, 48))
    End Sub
End Class
