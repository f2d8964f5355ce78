' Stand-in for Excel's interop assembly (Microsoft.Office.Interop.Excel): there is no Excel and
' no COM here, so the workbooks are read and written by NPOI. Only the members that
' TransfoHTPoteau calls.
Imports System.IO
Imports NPOI.SS.UserModel

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Private m_Workbooks As New Workbooks

        Public ReadOnly Property Workbooks() As Workbooks
            Get
                Return m_Workbooks
            End Get
        End Property

        ' Ferme les classeurs sans les ecrire
        Public Sub Quit()
            For Each Classeur As Workbook In m_Workbooks.Ouverts
                Classeur.Classeur.Close()
            Next
            m_Workbooks.Ouverts.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Friend Ouverts As New List(Of Workbook)

        ' Ouvre le classeur quelle que soit son extension ; echoue si le fichier manque
        Public Function Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Format As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal IgnoreReadOnlyRecommended As Object = Nothing, Optional ByVal Origin As Object = Nothing, Optional ByVal Delimiter As Object = Nothing, Optional ByVal Editable As Object = Nothing) As Workbook
            ' All optional arguments are ignored here, unlike Excel, which honours ReadOnly,
            ' Password and the others. The file is read once into memory and its stream is then
            ' closed.
            Dim Chemin As String = Filename.Replace("\"c, "/"c)
            Dim Classeur As IWorkbook
            Using Flux As New FileStream(Chemin, FileMode.Open, FileAccess.Read)
                Classeur = WorkbookFactory.Create(Flux)
            End Using
            Open = New Workbook(Classeur, Chemin)
            Ouverts.Add(Open)
        End Function
    End Class

    Public Class Workbook
        Friend Classeur As IWorkbook
        Friend Chemin As String

        Friend Sub New(ByVal Classeur As IWorkbook, ByVal Chemin As String)
            Me.Classeur = Classeur
            Me.Chemin = Chemin
        End Sub

        ' Ecrit le classeur dans son propre fichier
        Public Sub Save()
            Using Flux As New FileStream(Chemin, FileMode.Create, FileAccess.Write)
                Classeur.Write(Flux)
            End Using
        End Sub

        ' Index a partir de 1
        Public ReadOnly Property Worksheets(ByVal Index As Integer) As Worksheet
            Get
                Return New Worksheet(Classeur, Index - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private m_Classeur As IWorkbook
        Private m_Index As Integer

        Friend Sub New(ByVal Classeur As IWorkbook, ByVal Index As Integer)
            m_Classeur = Classeur
            m_Index = Index
        End Sub

        Public Property Name() As String
            Get
                Return m_Classeur.GetSheetName(m_Index)
            End Get
            Set(ByVal Value As String)
                m_Classeur.SetSheetName(m_Index, Value)
            End Set
        End Property

        Public ReadOnly Property Cells() As Range
            Get
                Return New Range(m_Classeur.GetSheetAt(m_Index))
            End Get
        End Property
    End Class

    Public Class Range
        Private m_Feuille As ISheet

        Friend Sub New(ByVal Feuille As ISheet)
            m_Feuille = Feuille
        End Sub

        ' Cellule (ligne, colonne), a partir de 1 : son texte ou son nombre, Nothing si vide
        Default Public Property Item(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Object
            Get
                Dim Ligne As IRow = m_Feuille.GetRow(RowIndex - 1)
                If Ligne Is Nothing Then Return Nothing
                Dim Cellule As ICell = Ligne.GetCell(ColumnIndex - 1)
                If Cellule Is Nothing Then Return Nothing
                Select Case Cellule.CellType
                    Case CellType.String
                        Return Cellule.StringCellValue
                    Case CellType.Numeric
                        Return Cellule.NumericCellValue
                    ' Boolean, formula and error cells give Nothing here. Excel returns their
                    ' values instead.
                    Case Else
                        Return Nothing
                End Select
            End Get
            Set(ByVal Value As Object)
                Dim Ligne As IRow = If(m_Feuille.GetRow(RowIndex - 1), m_Feuille.CreateRow(RowIndex - 1))
                Dim Cellule As ICell = Ligne.GetCell(ColumnIndex - 1, MissingCellPolicy.CREATE_NULL_AS_BLANK)
                ' A string that looks numeric stays text here, whereas Excel stores such a string
                ' as a number when it is assigned to a cell. A Boolean blanks the cell here,
                ' whereas Excel stores TRUE or FALSE.
                If TypeOf Value Is String Then
                    Cellule.SetCellValue(CStr(Value))
                ElseIf IsNumeric(Value) Then
                    Cellule.SetCellValue(CDbl(Value))
                Else
                    Cellule.SetCellType(CellType.Blank)
                End If
            End Set
        End Property
    End Class

    ' UpgradeSupport en cree un, sans rien y appeler
    Public Class [Global]
    End Class

    ' Type de retour d'ExtaireImageResource
    Public Class Point
    End Class

End Namespace
