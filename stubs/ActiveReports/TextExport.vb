' A plain stand-in for the ActiveReports engine, not the engine: writes the Document's lines.
Namespace DataDynamics.ActiveReports.Export.Text

    Public Class TextExport
        Public Sub Export(document As SectionDocument, filePath As String)
            IO.File.WriteAllLines(filePath, document.Lines)
        End Sub
    End Class

End Namespace
