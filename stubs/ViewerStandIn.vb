' Stand-in base for the Windows COM viewer controls (AxAcroPDF and AxViewer): no document is
' rendered; the control shows, inside its own area, the name of the file it was last given.
Public MustInherit Class ViewerStandIn
    Inherits System.Windows.Forms.Label
    Implements System.ComponentModel.ISupportInitialize

    ' The saved state of the real COM control; the stand-in keeps whatever it is given, Nothing too.
    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    Protected Function ShowFile(fileName As String) As Boolean
        Me.Text = fileName
        Return System.IO.File.Exists(fileName)
    End Function

End Class
