' Module-level state shared across forms: ANSI kernel32 declarations for reading and writing
' INI-style profile strings, the application title, password fields, a topmost flag and a result
' text.
Option Strict On
Option Explicit On 
Module ComArea
    'ApiDefine
    Public Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" _
(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, _
ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" _
(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, _
ByVal lpFileName As String) As Integer
    Public gG_Val As String = "               "
    Public Const gAppTitle As String = "LogicSiki"
    ''' <summary>
    ''' About disables its password button while this equals Cst_PassWd.
    ''' </summary>
    Public gMyPassWd As String
    Public Const Cst_PassWd As String = "SIKIEASY"
    ''' <summary>
    ''' When True, About sets its TopMost property on construction.
    ''' </summary>
    Public gOnTopFlg As Boolean
    Public gLgcKekkaTxt As String
End Module
