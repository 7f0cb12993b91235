Namespace Global

    Partial Public Class reports_ServerSystemReport
        Inherits System.Web.UI.Page

        ''' <summary>
        ''' The labels are set from the markup. Page_Load does not touch Label1 to Label10, only the
        ''' label... fields below it.
        ''' </summary>
        Protected WithEvents Label1 As Label
        Protected WithEvents Label2 As Label
        Protected WithEvents Label3 As Label
        Protected WithEvents Label4 As Label
        Protected WithEvents Label5 As Label
        Protected WithEvents Label6 As Label
        Protected WithEvents Label7 As Label
        Protected WithEvents Label8 As Label
        Protected WithEvents Label9 As Label
        Protected WithEvents Label10 As Label
        Protected WithEvents labelCpuUsage As Label
        Protected WithEvents labelPhysicalMemory As Label
        Protected WithEvents labelMemoryUsage As Label
        Protected WithEvents labelSystemDiskSpace As Label
        Protected WithEvents labelSystemDiskFreeSpace As Label
        Protected WithEvents labelDatabaseDiskSpace As Label
        Protected WithEvents labelDatabaseDiskFreeSpace As Label
        Protected WithEvents labelOS As Label
        Protected WithEvents labelServicePack As Label
        Protected WithEvents ObjectDataSource1 As ObjectDataSource
        Protected WithEvents mytable As HtmlTable

        Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
            ' Select() returns the data source's rows, and each one is cast to DataRowView here.
            ' Each row overwrites every label, so with several rows the last one wins. With no
            ' rows, the labels keep the text they have in the markup.
            For Each status As DataRowView In ObjectDataSource1.Select()
                ' ToString on a DBNull column value gives an empty string, so a missing value
                ' shows as a blank label.
                labelCpuUsage.Text = status("CPUUsage").ToString()
                labelPhysicalMemory.Text = status("PhysicalMemory").ToString()
                labelMemoryUsage.Text = status("MemoryUsage").ToString()
                labelSystemDiskSpace.Text = status("SystemDiskSpace").ToString()
                labelSystemDiskFreeSpace.Text = status("SystemDiskFreeSpace").ToString()
                labelDatabaseDiskSpace.Text = status("DatabaseDiskSpace").ToString()
                labelDatabaseDiskFreeSpace.Text = status("DatabaseDiskFreeSpace").ToString()
                labelOS.Text = status("OS").ToString()
                labelServicePack.Text = status("ServicePack").ToString()
            Next
        End Sub

    End Class

End Namespace
