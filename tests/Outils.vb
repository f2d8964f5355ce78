Imports System.Windows.Forms
Imports NPOI.SS.UserModel
Imports TransfoHTPoteau

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' Le formulaire tel que Main le cree, affiche une fois (fermer le formulaire terminerait le processus)
Module Outils
    ''' <summary>
    ''' One form is shared by every test, because closing it runs End and would stop the process.
    ''' </summary>
    Private m_Formulaire As TestTransfoHT

    Function Formulaire() As TestTransfoHT
        If m_Formulaire Is Nothing Then
            ' Both files are deleted before the first load, so Load must recreate the workbook and
            ' the serial registry.
            IO.File.Delete(Dossier("Datas/Bases/TransfosHT.xls"))
            IO.File.Delete(Dossier("serials.inf"))
            ' This is the My.Forms default instance, the same one Main shows; Show below raises
            ' Load.
            m_Formulaire = Global.TransfoHTPoteau.My.MyProject.Forms.TestTransfoHT
            m_Formulaire.Show()
        End If
        Return m_Formulaire
    End Function

    Function Dossier(ByVal Fichier As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Fichier)
    End Function

    ' Lit la cellule (ligne, colonne), a partir de 0, de la premiere feuille d'un classeur
    Function Cellule(ByVal Fichier As String, ByVal Ligne As Integer, ByVal Colonne As Integer) As String
        Using Flux As New IO.FileStream(Dossier(Fichier), IO.FileMode.Open, IO.FileAccess.Read)
            Dim Feuille As ISheet = WorkbookFactory.Create(Flux).GetSheetAt(0)
            ' The null-conditional operator gives Nothing when the row is absent, as well as when
            ' the cell is.
            Dim c As ICell = Feuille.GetRow(Ligne)?.GetCell(Colonne)
            ' ToString gives a numeric cell's text as NPOI formats it, so a stored 5 reads "5".
            Return If(c Is Nothing, Nothing, c.ToString())
        End Using
    End Function

    ' Repond aux fenetres modales (InputBox, MsgBox) qui s'ouvriront pendant Action ; rend leurs textes
    Function Repondre(ByVal Action As Action, ParamArray Reponses() As String) As String
        Dim Vus As New Text.StringBuilder
        Dim Suivante As Integer = 0
        ' This is a WinForms timer, so it ticks on the UI thread, and the modal loop of InputBox
        ' or MsgBox keeps pumping those ticks while Action blocks.
        Dim Minuteur As New Timer With {.Interval = 100}
        AddHandler Minuteur.Tick, Sub()
                                      For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                          ' The Tag marks a dialog once it has been handled, so
                                          ' each dialog is read and answered once only.
                                          If Not f.Modal OrElse f.Tag IsNot Nothing Then Continue For
                                          f.Tag = "vu"
                                          'MsgBox dessine son message lui-meme : il est dans un champ de la fenetre
                                          For Each Champ In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                              If Champ.FieldType Is GetType(String) Then Vus.Append(Champ.GetValue(f)).Append("|")
                                          Next
                                          For Each c As Control In f.Controls
                                              Vus.Append(c.Text).Append("|")
                                              ' Answers are used in order, one for each dialog.
                                              If TypeOf c Is TextBox AndAlso Suivante < Reponses.Length Then c.Text = Reponses(Suivante)
                                          Next
                                          ' The index moves on for every dialog, including a
                                          ' MsgBox, so a warning box also uses up one slot of
                                          ' Reponses.
                                          Suivante += 1
                                          Dim Boutons = f.Controls.OfType(Of Button)()
                                          Dim Ok = Boutons.FirstOrDefault(Function(b) b.Text = "OK")
                                          ' When there is no "OK" button, the first button is
                                          ' pressed instead.
                                          If Ok Is Nothing Then Ok = Boutons.First()
                                          Ok.PerformClick()
                                      Next
                                  End Sub
        Minuteur.Start()
        Try
            Action()
        Finally
            ' The timer is stopped even if Action throws, so later dialogs are not answered by
            ' accident.
            Minuteur.Stop()
        End Try
        Return Vus.ToString()
    End Function
End Module
