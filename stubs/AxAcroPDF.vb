' Stand-in for the Adobe PDF reader ActiveX control (AxAcroPDFLib.AxAcroPDF), a Windows COM renderer.
Namespace AxAcroPDFLib

    Public Class AxAcroPDF
        Inherits ViewerStandIn

        ''' <summary>Shows the file's name; returns whether that file exists.</summary>
        Public Function LoadFile(fileName As String) As Boolean
            Return ShowFile(fileName)
        End Function

    End Class

End Namespace
