Namespace My

    ''' <summary>
    ''' The start: My.Application's Sub Main comes with MyType WindowsForms and opens this main form.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Freeway_Project.frmFreewayProject
        End Sub
    End Class
End Namespace
