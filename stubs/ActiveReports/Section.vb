' A plain stand-in for the ActiveReports engine, not the engine: sections and their controls,
' with no positions or fonts but Left, which is only kept.
Namespace DataDynamics.ActiveReports

    Public MustInherit Class Section
        Public Property Name As String
        Public ReadOnly Property Controls As New List(Of ARControl)
        Public Event Format As EventHandler

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class PageHeader : Inherits Section : End Class
    Public Class GroupHeader : Inherits Section : End Class
    Public Class Detail : Inherits Section : End Class
    Public Class GroupFooter : Inherits Section : End Class
    Public Class PageFooter : Inherits Section : End Class

    Public Class SectionCollection
        Inherits ObjectModel.KeyedCollection(Of String, Section)

        Protected Overrides Function GetKeyForItem(item As Section) As String
            Return item.Name
        End Function
    End Class

    Public MustInherit Class ARControl
        Public Property Name As String
        Public Property DataField As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        ''' <summary>
        ''' In this stub, Left and TextBox.SummaryRunning are only stored, whereas ActiveReports
        ''' positions controls by Left and accumulates running summaries.
        ''' </summary>
        Public Property Left As Single
    End Class

    Public Class Label : Inherits ARControl : End Class
    Public Class Line : Inherits ARControl : End Class

    Public Class TextBox
        Inherits ARControl
        Public Property SummaryRunning As SummaryRunning
    End Class

    Public Enum SummaryRunning
        None
        Group
        All
    End Enum

End Namespace
