Imports Xunit
Imports TransfoHTPoteau
Imports Microsoft.VisualBasic.Compatibility

' Les appels Windows de Module1 (fichiers et profils INI), a travers le remplacant de kernel32
Public Class Kernel32Tests
    Private ReadOnly Ini As String = VB6.GetPath & "\essai.ini"

    <Fact>
    Sub EcrireINIPuisLireINIRendLaValeur()
        IO.File.Delete(Dossier("essai.ini"))
        EcrireINI(Ini, "Serie", " 7", "ancienne")
        ' The second write to the same key must replace "ancienne" rather than add a second entry.
        EcrireINI(Ini, "Serie", " 7", "Série B-12")
        EcrireINI(Ini, "Autre", " 7", "x")
        ' The lookup uses a lower-case section and the key "7" without its space, so both must
        ' still match what was written as "Serie" and " 7".
        Assert.Equal("Série B-12", LireINI(Ini, "serie", "7", "défaut"))
        ' A missing key returns the default, and so does a missing section on the next line.
        Assert.Equal("défaut", LireINI(Ini, "Serie", " 8", "défaut"))
        Assert.Equal("défaut", LireINI(Ini, "Absente", " 7", "défaut"))
    End Sub

    <Fact>
    Sub UneValeurSurDeuxLignesRevientSurUne()
        EcrireINI(Ini, "Serie", "Note", "ligne 1" & vbCrLf & "ligne 2")
        ' The CR and LF of the value each come back as a space, which gives two spaces.
        Assert.Equal("ligne 1  ligne 2", LireINI(Ini, "Serie", "Note", ""))
    End Sub

    <Fact>
    Sub CreerRefSerieCreeLeRegistreEtGardeUnRegistreExistant()
        ' The registry is deleted so that CreerRefSerie must create it rather than keep it.
        IO.File.Delete(Dossier("serials.inf"))
        CreerRefSerie()
        Dim Lignes = IO.File.ReadAllLines(Dossier("serials.inf"))
        Assert.Equal("[Serie]", Lignes(0))
        ' The file holds the [Serie] header plus 500 keys; key " 500" exists with an empty value,
        ' so "absente" is not returned.
        Assert.Equal(501, Lignes.Length)
        Assert.Equal("", LireINI(VB6.GetPath & "\serials.inf", "Serie", Str(500), "absente"))

        EcrireINI(VB6.GetPath & "\serials.inf", "Serie", Str(3), "S-3")
        ' A second call must keep the value written for key 3 and add no lines.
        CreerRefSerie()
        Assert.Equal("S-3", LireINI(VB6.GetPath & "\serials.inf", "Serie", Str(3), ""))
        Assert.Equal(501, IO.File.ReadAllLines(Dossier("serials.inf")).Length)
    End Sub

    <Fact>
    Sub FichierExisteDitSiLeFichierExisteEtDecritLeFichier()
        Assert.False(FichierExiste(VB6.GetPath & "\absent.txt"))
        IO.File.WriteAllText(Dossier("present.txt"), "12345")
        Assert.True(FichierExiste(VB6.GetPath & "\present.txt"))
        ' Besides its result, FichierExiste writes the path, the creation date and the size into
        ' the AboutSerial label; "12345" is 5 bytes.
        Assert.Equal(VB6.GetPath & "\present.txt" & vbCrLf & "Fichier créé le " & Now.Day & "/" & Now.Month & "/" & Now.Year & vbCrLf & "The size of the selected file is 5 bytes.", AboutSerial.DefInstance.lblDescription.Text)
    End Sub

    <Fact>
    Sub SauvegarderBasesCopieLesBinSurLesAnciensBak()
        Dim Bin = Dossier("Bin")
        ' A stale nema.bak is planted so the test can show that the backup overwrites it.
        IO.File.WriteAllText(IO.Path.Combine(Bin, "nema.bak"), "ancienne")
        Try
            SauvegarderBases()
            For Each Nom In {"nema", "capacitées", "Fabricants"}
                Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(Bin, Nom & ".bin")), IO.File.ReadAllBytes(IO.Path.Combine(Bin, Nom & ".bak")))
            Next
        Finally
            For Each Nom In {"nema", "capacitées", "Fabricants"}
                IO.File.Delete(IO.Path.Combine(Bin, Nom & ".bak"))
            Next
        End Try
    End Sub
End Class
