' A plain stand-in for the ActiveReports engine, not the engine. It loads an rpx layout, runs the
' report's events over its DataTable and adds one line of text a section to the Document.
' No pagination, page numbers, summaries, fonts or positions.
Namespace DataDynamics.ActiveReports

    Public Class ActiveReport

        Public Class FetchEventArgs
            Inherits EventArgs
            Public EOF As Boolean
        End Class

        Public Event DataInitialize As EventHandler
        Public Event FetchData(sender As Object, eArgs As FetchEventArgs)

        Public Property DataSource As Object
        Public ReadOnly Property Fields As New FieldCollection
        Public ReadOnly Property Sections As New SectionCollection
        Public ReadOnly Property Document As New SectionDocument

        ' Sections and controls in file order, each of the class that its Type names.
        Public Sub LoadLayout(type As Type, resourceName As String)
            Dim layout As XDocument
            Using stream = type.Assembly.GetManifestResourceStream(resourceName)
                layout = XDocument.Load(stream)
            End Using
            For Each sectionNode In layout.Root.Elements("Section")
                Dim section As Section = CreateInstance(sectionNode)
                section.Name = sectionNode.@Name
                For Each controlNode In sectionNode.Elements("Control")
                    Dim control As ARControl = CreateInstance(controlNode)
                    control.Name = controlNode.@Name
                    control.DataField = If(controlNode.@DataField, "")
                    control.Text = If(controlNode.@Text, "")
                    section.Controls.Add(control)
                Next
                Me.Sections.Add(section)
            Next
        End Sub

        Private Shared Function CreateInstance(node As XElement) As Object
            Return Activator.CreateInstance(GetType(ActiveReport).Assembly.GetType("DataDynamics.ActiveReports." & node.@Type, True))
        End Function

        Public Sub Run()
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            Dim rows = CType(Me.DataSource, DataTable).Rows
            Me.Render(GetType(PageHeader), Nothing)
            Me.Render(GetType(GroupHeader), Nothing)
            Dim intRow = 0
            Do
                Dim args As New FetchEventArgs With {.EOF = intRow >= rows.Count}
                RaiseEvent FetchData(Me, args)
                If args.EOF Then Exit Do
                Me.Render(GetType(Detail), rows(intRow))
                intRow += 1
            Loop
            Me.Render(GetType(GroupFooter), Nothing)
            Me.Render(GetType(PageFooter), Nothing)
        End Sub

        ' Binds each control's DataField to the report's field of that name, else to the row's
        ' column if it has one, raises Format and adds the texts of the visible controls as one line.
        Private Sub Render(sectionType As Type, row As DataRow)
            For Each section In Me.Sections.Where(Function(s) s.GetType Is sectionType)
                For Each control In section.Controls.Where(Function(c) c.DataField <> "")
                    If Me.Fields.Contains(control.DataField) Then
                        control.Text = Convert.ToString(Me.Fields(control.DataField).Value)
                    ElseIf row IsNot Nothing AndAlso row.Table.Columns.Contains(control.DataField) Then
                        control.Text = Convert.ToString(row(control.DataField))
                    End If
                Next
                section.OnFormat()
                Me.Document.Lines.Add(String.Join(vbTab, section.Controls.Where(Function(c) c.Visible AndAlso c.Text <> "").Select(Function(c) c.Text)))
            Next
        End Sub

    End Class

    Public Class SectionDocument
        Public ReadOnly Property Lines As New List(Of String)
    End Class

    Public Class Field
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class FieldCollection
        Inherits ObjectModel.KeyedCollection(Of String, Field)

        Public Overloads Sub Add(name As String)
            MyBase.Add(New Field With {.Name = name})
        End Sub

        Protected Overrides Function GetKeyForItem(item As Field) As String
            Return item.Name
        End Function
    End Class

End Namespace
