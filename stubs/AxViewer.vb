' Stand-in for the Visio viewer ActiveX control (AxVisioViewer.AxViewer), a Windows COM renderer.
Namespace AxVisioViewer

    Public Class AxViewer
        Inherits ViewerStandIn

        ''' <summary>Shows the file's name.</summary>
        Public Sub Load(fileName As String)
            ShowFile(fileName)
        End Sub

    End Class

End Namespace
