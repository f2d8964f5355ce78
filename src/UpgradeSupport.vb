' Keeps one shared Excel Global object, created with the module.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Module UpgradeSupport
    Public ExcelGlobal_definst As Excel.Global = New Excel.Global
End Module
