' Helpers for INI settings, file details and workbook files kept under the application path, built
' on Win32 declarations and Excel interop. Each Excel routine opens a file into the shared public
' xlApp, xlBook and xlSheet fields, writes cells, saves, quits and clears the fields, so only one
' such routine may run at a time. FichierExiste also writes into the AboutSerial form's label,
' using InfoCreationFichier to fill it. CreerRefSerie depends on FichierExiste and EcrireINI to
' seed serials.inf on first use.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.Compatibility
Module Module1
	''' <summary>
	''' These declarations bind the ANSI entry points, so VB strings are marshaled as ANSI. The
	''' calls return nonzero on success and zero on failure.
	''' </summary>
	Declare Function CopyFile Lib "kernel32" Alias "CopyFileA" (ByVal lpExistingFileName As String, ByVal lpNewFileName As String, ByVal bFailIfExists As Integer) As Integer
	Declare Function CreateDirectory Lib "kernel32" Alias "CreateDirectoryA" (ByVal lpPathName As String, ByRef lpSecurityAttributes As Integer) As Integer
	Declare Function DeleteFile Lib "kernel32" Alias "DeleteFileA" (ByVal lpFileName As String) As Integer
	Structure FILETIME
		Dim dwLowDateTime As Integer
		Dim dwHighDateTime As Integer
	End Structure
	Public Const GENERIC_READ As Integer = &H80000000
	Public Const GENERIC_WRITE As Integer = &H40000000
	Public Const OPEN_EXISTING As Short = 3
	Declare Function GetFileSize Lib "kernel32" (ByVal hFile As Integer, ByRef lpFileSizeHigh As Integer) As Integer
	Declare Function GetFileTime Lib "kernel32" (ByVal hFile As Integer, ByRef lpCreationTime As FILETIME, ByRef lpLastAccessTime As FILETIME, ByRef lpLastWriteTime As FILETIME) As Integer
	Declare Function MoveFile Lib "kernel32" Alias "MoveFileA" (ByVal lpExistingFileName As String, ByVal lpNewFileName As String) As Integer
	Declare Function CreateFile Lib "kernel32" Alias "CreateFileA" (ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByRef lpSecurityAttributes As Integer, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As Integer) As Integer
	Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer
	Public Const FILE_SHARE_READ As Short = 1
	Public Const FILE_SHARE_WRITE As Short = 2
	Structure SHFILEOPSTRUCT
		Dim hWnd As Integer
		Dim wFunc As Integer
		Dim pFrom As String
		Dim pTo As String
		Dim fFlags As Short
		Dim fAborted As Boolean
		Dim hNameMaps As Integer
		Dim sProgress As String
	End Structure
	Declare Function SHFileOperation Lib "shell32.dll" Alias "SHFileOperationA" (ByRef lpFileOp As SHFILEOPSTRUCT) As Integer
	Public Const FO_DELETE As Short = &H3S
	Structure SYSTEMTIME
		Dim wYear As Short
		Dim wMonth As Short
		Dim wDayOfWeek As Short
		Dim wDay As Short
		Dim wHour As Short
		Dim wMinute As Short
		Dim wSecond As Short
		Dim wMilliseconds As Short
	End Structure
	Declare Function FileTimeToSystemTime Lib "kernel32" (ByRef lpFileTime As FILETIME, ByRef lpSystemTime As SYSTEMTIME) As Integer
	Declare Function FileTimeToLocalFileTime Lib "kernel32" (ByRef lpFileTime As FILETIME, ByRef lpLocalFileTime As FILETIME) As Integer
	Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
	Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
	''' <summary>
	''' This handle is shared at module level and is written only by FichierExiste, which closes it
	''' before returning.
	''' </summary>
	Dim lngHandle As Integer
	
	''' <summary>
	''' Each Excel routine below assigns these fields, then quits Excel and sets them to Nothing, so
	''' they hold nothing between calls.
	''' </summary>
	Public xlApp As Microsoft.Office.Interop.Excel.Application
    Public xlBook As Microsoft.Office.Interop.Excel.Workbook
    Public xlRang As Microsoft.Office.Interop.Excel.Range
    Public xlSheet As Microsoft.Office.Interop.Excel.Worksheet
    Public Col As Short
	
	''' <summary>
	''' The buffer is 256 spaces and 255 is passed as its size. The API returns the count of
	''' characters copied, without the terminator, and Left trims to that count. A value "ABC" gives
	''' iLen 3 and the result "ABC". A missing key yields sDefault.
	''' </summary>
	Public Function LireINI(ByRef sINIFile As String, ByRef sSection As String, ByRef sKey As String, ByRef sDefault As String) As String
		Dim iLen As Short
		Dim TheString As VB6.FixedLengthString
		TheString = New VB6.FixedLengthString(256)
		TheString.Value = Space(256)
		iLen = GetPrivateProfileString(sSection, sKey, sDefault, TheString.Value, 255, sINIFile)
		LireINI = Left(TheString.Value, iLen)
	End Function
	Public Function ExtaireImageResource(ByRef Res As Short, ByRef DataType As Short) As Microsoft.Office.Interop.Excel.Point
		Dim Rec As Object
		Rec = VB6.LoadResPicture(Res, DataType)
	End Function
	
	
	''' <summary>
	''' These are five factors spaced 0.025 apart, running from 1.05 down to 0.95 around a middle
	''' value of 1.
	''' </summary>
	Public Const RatioA1 As Double = 1.05
	Public Const RatioA2 As Double = 1.025
	Public Const RatioA3 As Short = 1
	Public Const RatioA4 As Double = 0.975
    Public Const RatioA5 As Double = 0.95

	''' <summary>
	''' Each CR or LF in the value is replaced by a space, so the value stays on one INI line and
	''' keeps its length. For example, "a" CR LF "b" becomes "a  b". The API result is not checked.
	''' </summary>
	Public Sub EcrireINI(ByRef sINIFile As String, ByRef sSection As String, ByRef sKey As String, ByRef sValue As String)
		Dim lret As Short
		Dim Temp As String
		Dim Index As Short
		Temp = sValue
		For Index = 1 To Len(sValue)
			If Mid(sValue, Index, 1) = Chr(13) Or Mid(sValue, Index, 1) = Chr(10) Then
				' The Mid statement overwrites one character of the copy in place, so positions in
				' sValue and Temp stay aligned.
				Mid(Temp, Index) = " "
			End If
		Next Index
		lret = WritePrivateProfileString(sSection, sKey, Temp, sINIFile)
	End Sub
	''' <summary>
	''' OPEN_EXISTING makes CreateFile fail for a missing file, and share mode 3 allows other
	''' readers and writers. GetFileSize returns -1 on an invalid handle, which is how absence is
	''' detected. The label is filled before the check, so it is updated even when the file is
	''' missing.
	''' </summary>
	Public Function FichierExiste(ByRef Fichier As String) As Boolean
		
		Dim Taille As Object
		lngHandle = CreateFile(Fichier, GENERIC_READ, 3, 0, OPEN_EXISTING, 0, 0)
		
		
		' InfoCreationFichier opens the file a second time on its own handle, and GetFileSize is
		' called once here and again on the next line.
		AboutSerial.DefInstance.lblDescription.Text = Fichier & vbCrLf & InfoCreationFichier(Fichier) & vbCrLf & "The size of the selected file is" & Str(GetFileSize(lngHandle, Taille)) & " bytes."
		If GetFileSize(lngHandle, Taille) = -1 Then
			FichierExiste = False
		Else
			FichierExiste = True
		End If
		
		
		' The handle is closed on both paths, including when CreateFile failed.
		CloseHandle(lngHandle)
	End Function
	
	''' <summary>
	''' P receives the fourth GetFileTime argument, the last-write time, although the text says
	''' "créé". That time is converted to local time and then split into calendar fields. Str puts a
	''' leading space before positive numbers, and LTrim removes it, so day 5 and month 3 give
	''' "5/3/" with no zero padding.
	''' </summary>
	Public Function InfoCreationFichier(ByRef Fichier As String) As String
		
    	Dim L As FILETIME
		Dim P As FILETIME
		Dim Horloge As SYSTEMTIME
		Dim hFichier As Integer
		hFichier = CreateFile(Fichier, GENERIC_READ, 3, 0, OPEN_EXISTING, 0, 0)
		
		GetFileTime(hFichier, L, L, P)
		FileTimeToLocalFileTime(P, L)
		FileTimeToSystemTime(L, Horloge)
		CloseHandle(hFichier)
        InfoCreationFichier = "Fichier créé le " & LTrim(Str(Horloge.wDay)) & "/" & LTrim(Str(Horloge.wMonth)) & "/" & LTrim(Str(Horloge.wYear))
	End Function
	
	''' <summary>
	''' This runs only when serials.inf is absent. It writes 500 empty keys in section Serie, built
	''' from Str(x + 1), which gives keys such as " 1" through " 500" with a leading space.
	''' </summary>
	Public Function CreerRefSerie()
        Dim x As Object
		If Not FichierExiste(VB6.GetPath & "\serials.inf") Then
            For x = 0 To 499 Step 1
                Call EcrireINI((VB6.GetPath & "\serials.inf"), "Serie", Str(x + 1), "")
            Next x
		End If
	End Function
	''' <summary>
	''' The tenth Open argument, Editable, is True. The first sheet is renamed, column A gets one
	''' Nema list item per row from row 1, and columns B and C are blanked. Rows past the list count
	''' keep their old contents, and an empty list leaves only the rename.
	''' </summary>
	Public Function UpdateTableNemA()
        xlApp = New Microsoft.Office.Interop.Excel.Application
        xlBook = xlApp.Workbooks.Open(VB6.GetPath & "\Bin\nema.bin", , False, , , , , , , True)
        xlSheet = xlBook.Worksheets(1)
        With xlSheet
            .Name = "Nema"
            Dim x As Object
            For x = 0 To TestTransfoHT.DefInstance.Nema.Items.Count - 1 Step 1
                .Cells(x + 1, 1) = VB6.GetItemString(TestTransfoHT.DefInstance.Nema, x)
                .Cells(x + 1, 2) = ""
                .Cells(x + 1, 3) = ""
            Next x
        End With
        ' The workbook is saved before Quit so the writes persist, and the fields are then cleared
        ' for the next routine.
        xlBook.Save()
        xlApp.Quit()
        xlRang = Nothing
        xlSheet = Nothing
        xlBook = Nothing
        xlApp = Nothing
    End Function
	''' <summary>
	''' This fills rows 1 to 1000 with four-digit codes in column A. For x = 7, "0007" is kept as
	''' "0007". For x = 1000, "0001000" becomes "1000". Column B is "KVA" on every row.
	''' </summary>
	Public Function UpdateTableCapacitee()
        xlApp = New Microsoft.Office.Interop.Excel.Application
		xlBook = xlApp.Workbooks.Open(VB6.GetPath & "\Bin\capacitées.bin", , False, , , , , , , True)
		xlSheet = xlBook.Worksheets(1)
        With xlSheet
            .Name = "Capacitées"
            Dim x As Object
            For x = 1 To 1000 Step 1
                .Cells(x, 1) = Right("000" & x, 4)
                .Cells(x, 2) = "KVA"
            Next x
        End With
		xlBook.Save()
		xlApp.Quit()
		xlRang = Nothing
		xlSheet = Nothing
		xlBook = Nothing
        xlApp = Nothing
    End Function
	''' <summary>
	''' Each .bin is copied to its .bak, over the .bak of an earlier run, and stays in place.
	''' Return values are ignored.
	''' </summary>
	Public Function SauvegarderBases()
		Dim fichier1 As String
		Dim Fichier2 As String
		fichier1 = VB6.GetPath & "\Bin\nema.bin"
		Fichier2 = VB6.GetPath & "\Bin\nema.bak"
		CopyFile(fichier1, Fichier2, False)
		' The two variable names swap roles here, but the copy still goes from the .bin file to
		' the .bak file.
		Fichier2 = VB6.GetPath & "\Bin\capacitées.bin"
		fichier1 = VB6.GetPath & "\Bin\capacitées.bak"
		CopyFile(Fichier2, fichier1, False)
		fichier1 = VB6.GetPath & "\Bin\Fabricants.bin"
		Fichier2 = VB6.GetPath & "\Bin\Fabricants.bak"
		CopyFile(fichier1, Fichier2, False)
	End Function
    ''' <summary>
    ''' This creates and labels the TransfosHT workbook only if it does not exist yet.
    ''' </summary>
    Public Function CreateExcelEntetesTransfoHT()
        Dim lentree As Short
        Dim lsortie1 As Short
        Dim Fichier1 As String
        Dim Fich As String
        Fichier1 = VB6.GetPath & "\Datas\Bin\excel.bin"
        Fich = VB6.GetPath & "\Datas\Bases\TransfosHT.xls"
        ' bFailIfExists is True, so CopyFile returns 0 when TransfosHT.xls already exists or the
        ' copy fails. In that case nothing else happens, and an existing workbook is never
        ' overwritten.
        lentree = CopyFile(Fichier1, Fich, True)
        If lentree = 0 Then
        Else
            xlApp = New Microsoft.Office.Interop.Excel.Application
            xlBook = xlApp.Workbooks.Open(VB6.GetPath & "\Datas\Bases\TransfosHT.xls", , False, , , , , , , True)
            xlSheet = xlBook.Worksheets(1)
            ' The 49 header cells of row 1 are written only on a freshly copied template.
            With xlSheet
                .Name = "Transfos HT Poteau"
                .Cells(1, 1) = "Numéro"
                .Cells(1, 2) = "Capacitée"
                .Cells(1, 3) = "Primaire"
                .Cells(1, 4) = "Secondaire 1"
                .Cells(1, 5) = "Secondaire 2"
                .Cells(1, 6) = "Testé le"
                .Cells(1, 7) = "Fabriquant"
                .Cells(1, 8) = "Modèle"
                .Cells(1, 9) = "Série"
                .Cells(1, 10) = "Reçu le"
                .Cells(1, 11) = "Désignation"
                .Cells(1, 12) = "Localisation"
                .Cells(1, 13) = "Ratio 1"
                .Cells(1, 14) = "Ratio 2"
                .Cells(1, 15) = "Ratio Tap 1"
                .Cells(1, 16) = "Ratio Tap 2"
                .Cells(1, 17) = "Ratio Tap 3"
                .Cells(1, 18) = "Ratio Tap 4"
                .Cells(1, 19) = "Ratio Tap 5"
                .Cells(1, 20) = "Voltage Tap 1"
                .Cells(1, 21) = "Voltage Tap 2"
                .Cells(1, 22) = "Voltage Tap 3"
                .Cells(1, 23) = "Voltage Tap 4"
                .Cells(1, 24) = "Voltage Tap 5"
                .Cells(1, 25) = "DTR1 1"
                .Cells(1, 26) = "DTR1 2"
                .Cells(1, 27) = "DTR1 3"
                .Cells(1, 28) = "DTR1 4"
                .Cells(1, 29) = "DTR1 5"
                .Cells(1, 30) = "DTR2 1"
                .Cells(1, 31) = "DTR2 2"
                .Cells(1, 32) = "DTR2 3"
                .Cells(1, 33) = "DTR2 4"
                .Cells(1, 34) = "DTR2 5"
                .Cells(1, 35) = "Peinture"
                .Cells(1, 36) = "Joint Primaire"
                .Cells(1, 37) = "Cheminée Primaire"
                .Cells(1, 38) = "Joint Secondaire"
                .Cells(1, 39) = "Cheminée Secondaire"
                .Cells(1, 40) = "Présence d'eau"
                .Cells(1, 41) = "Signes d'arcs"
                .Cells(1, 42) = "Fuites d'huile"
                .Cells(1, 43) = "Dommages physiques"
                .Cells(1, 44) = "Statut"
                .Cells(1, 45) = "Niveau d'huile"
                .Cells(1, 46) = "Contaminants"
                .Cells(1, 47) = "BPC"
                .Cells(1, 48) = "Joint Secondaire"
                .Cells(1, 49) = "Cheminée secondaire"
            End With
            xlBook.Save()
            xlApp.Quit()
            xlRang = Nothing
            xlSheet = Nothing
            xlBook = Nothing
            xlApp = Nothing
        End If
    End Function
End Module
