Namespace MzUltimateTweaker
''' <summary>The program's message box.</summary>
Public Class MessageBoxEx
    ''' <summary>
    ''' Passes all four arguments to MessageBox.Show unchanged and returns the button the user
    ''' pressed.
    ''' </summary>
    Public Shared Function MessageBoxEx(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return MessageBox.Show(text, caption, buttons, icon)
    End Function
End Class
End Namespace
