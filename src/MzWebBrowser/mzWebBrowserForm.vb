Namespace MzWebBrowser
''' <summary>The in-app browser that the help and product links open.</summary>
Public Class mzWebBrowserForm
    Inherits Form

    Friend WithEvents mzWebBrowser As New WebBrowser With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "Gartalin Web Browser"
        Size = New Size(800, 600)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(mzWebBrowser)
    End Sub
End Class
End Namespace
