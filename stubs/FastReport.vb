' Stand-in for FastReport, a report renderer that no package registry serves. Load reads the report
' file, RegisterData keeps the data, and Show previews the registered rows in a window; the other
' members only let the program's code run.

Namespace FastReport
    Public Enum Language
        CSharp
        Vb
    End Enum

    Public Class PrintSettings
        Public Property Collate As Boolean = True
        Public Property Copies As Integer = 1
        Public Property ShowDialog As Boolean = True
    End Class

    Public Class Report
        Implements IDisposable

        Private m_FileName As String
        Private m_Data As DataSet

        Public Property ScriptLanguage As Language
        Public ReadOnly Property PrintSettings As New PrintSettings

        ''' <summary>Reads the report file, so a missing one fails as it does with the renderer.</summary>
        Public Sub Load(fileName As String)
            IO.File.ReadAllText(fileName)
            m_FileName = fileName
        End Sub

        Public Sub RegisterData(data As DataSet)
            m_Data = data
        End Sub

        ''' <summary>Shows the registered rows in a modal preview window.</summary>
        Public Sub Show()
            Using preview As New Form With {.Text = IO.Path.GetFileName(m_FileName), .Name = "ReportPreview", .Width = 900, .Height = 500}
                Dim rows As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
                If m_Data IsNot Nothing AndAlso m_Data.Tables.Count > 0 Then rows.DataSource = m_Data.Tables(0)
                preview.Controls.Add(rows)
                preview.ShowDialog()
            End Using
        End Sub

        Public Sub Design()
        End Sub

        Public Sub Print()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
