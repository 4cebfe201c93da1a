<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each listed form through a show-and-close cycle; the assembly attribute above keeps test
''' collections from running in parallel.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub EachOtherFormIsShownAndCloses()
        Dim forms As Form() = {
            New AlertForm(), New WebViewerForm(), New frmAboutBox(), New frmAccounts(), New frmAddCustomer(),
            New frmAddSite(), New frmAddUnit(), New frmClose_ClientServer(), New frmDBLocation(),
            New frmDBLocation_Selector(), New frmDBPasswordChange(), New frmDisplayError(), New frmImportCSV(),
            New frmSplashScreen(), New frmTemplates()}
        For Each form In forms
            form.Show()
            ' Pumps pending window messages so the form's load and show handling has run before
            ' the checks.
            Application.DoEvents()
            Assert.True(form.Visible, form.GetType().Name)
            ' Closing a modeless form disposes it, which the next assert relies on.
            form.Close()
            Assert.True(form.IsDisposed, form.GetType().Name)
        Next
    End Sub

End Class
