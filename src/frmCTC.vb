' Partial Windows form that holds a file name string, a public integer and an imported user32
' SendMessage for sending window messages.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCTC
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim DBPathsourceFileName As String
    Public x As Integer
    ''' <summary>
    ''' Auto lets the runtime pick the ANSI or Unicode SendMessage entry point.
    ''' </summary>
    Declare Auto Function SendMessage Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer

End Class
