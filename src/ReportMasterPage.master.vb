Namespace Global

    Partial Public Class ReportMasterPage
        Inherits System.Web.UI.MasterPage

        ''' <summary>
        ''' The three regions that a content page fills in. Each field is set from the markup
        ''' control that has the same ID, so renaming a control in the markup means renaming its
        ''' field here.
        ''' </summary>
        Protected WithEvents ReportTitle As ContentPlaceHolder
        Protected WithEvents ContentDescription As ContentPlaceHolder
        Protected WithEvents ContentReportView As ContentPlaceHolder
        Protected WithEvents description As Image
        Protected WithEvents form1 As HtmlForm

    End Class

End Namespace
