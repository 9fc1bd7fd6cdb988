' Stand-in for Microsoft.WindowsCE.Forms.InputPanel, the soft input panel of a Windows CE
' device, which desktop Windows Forms and Mono lack. The form only creates it.
Namespace Global.Microsoft.WindowsCE.Forms
    Public Class InputPanel
    End Class
End Namespace
