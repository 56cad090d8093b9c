' Holds one public compile-time Boolean constant, currently set to True.
Imports System.Activities

Imports Microsoft.VisualBasic.FileIO.FileSystem

Imports UiPath.Excel
Imports UiPath.Excel.Activities
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper = True
End Module
