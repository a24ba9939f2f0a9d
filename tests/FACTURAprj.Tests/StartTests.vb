Imports FACTURAprj

Public Class StartTests
    <Fact>
    Public Sub Start_unregistered_shows_the_registration_link_and_locks_documents()
        ' FreshDb leaves the database without registration data, so the main form must show
        ' LinkLabel1 and set GlobalVar.DocLock.
        Ui.FreshDb()
        Dim linkVisible As Boolean
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m)
                                          ' Visible is read inside the step, while the form is
                                          ' still open, because the form is closed right after.
                                          linkVisible = Ui.Ctl(Of LinkLabel)(m, "LinkLabel1").Visible
                                          m.Close()
                                      End Sub))
        Assert.True(linkVisible)
        Assert.True(GlobalVar.DocLock)
    End Sub
End Class
