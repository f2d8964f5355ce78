' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which is
' not to be had here: only the members that TransfoHTPoteau calls.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        ' Dossier du programme en cours, sans separateur final (App.Path de VB6)
        Public Function GetPath() As String
            Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar, "\"c)
        End Function

        ' Texte de l'element Index de la liste
        Public Function GetItemString(ByVal LB As ComboBox, ByVal Index As Integer) As String
            Return LB.GetItemText(LB.Items(Index))
        End Function

        ' Format de VB ; une chaine numerique telle que "&h1A" est formatee comme son nombre
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If TypeOf Expression Is String AndAlso IsNumeric(Expression) Then Expression = Val(Expression)
            Return Strings.Format(Expression, Style)
        End Function

        ' Le programme ne livre aucun fichier de ressources VB6 : erreur 326, ressource introuvable
        Public Function LoadResPicture(ByVal id As Integer, ByVal restype As Integer) As Object
            Err.Raise(326)
            Return Nothing
        End Function
    End Module

    Public Class FixedLengthString
        Private m_Longueur As Integer
        Private m_Valeur As String

        Public Sub New(ByVal MaxLength As Integer)
            m_Longueur = MaxLength
            Value = ""
        End Sub

        ' Complete avec des espaces, ou coupe, a la longueur fixe
        Public Property Value() As String
            Get
                Return m_Valeur
            End Get
            Set(ByVal Valeur As String)
                m_Valeur = Strings.Left(Valeur & Space(m_Longueur), m_Longueur)
            End Set
        End Property
    End Class

    Public Class LabelArray
        Inherits Component
        Implements ISupportInitialize

        Private m_Labels As New Dictionary(Of Short, Label)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As Label, ByVal Index As Short)
            m_Labels(Index) = o
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
