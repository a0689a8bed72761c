' Designer-generated part of a Windows Forms form that holds the designer's component container
' and declares the ANSI entry point of the winmm MCI command-string function.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AKB48memory
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Sends a textual MCI command, writing any reply into the supplied string buffer up to the
    ''' given length; a zero return means success.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, _
    ByVal lpstrReturnString As String, _
    ByVal uReturnLength As Integer, _
    ByVal hwndCallback As Integer _
                                         ) As Integer
End Class
