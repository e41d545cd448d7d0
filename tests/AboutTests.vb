''' <summary>
''' Checks that clicking MenuItem6 on the main form opens the About dialog showing the program name,
''' and that its OK button closes it with an OK result. A timer started before the click reads and
''' dismisses the dialog, and the asserts after the click check what the timer recorded.
''' </summary>
Public Class AboutTests
    <Fact>
    Public Sub HelpAboutShowsDialogThatOKCloses()
        Dim strShown As String = Nothing
        Dim dlgResult As DialogResult
        Using frm As New frmMain, tmr As New Timer
            frm.Show()
            AddHandler tmr.Tick, Sub()
                                     ' Stopped first so that the tick runs only once while the
                                     ' dialog is up.
                                     tmr.Stop()
                                     Dim frmA As frmAbout = Application.OpenForms.OfType(Of frmAbout)().Single()
                                     strShown = frmA.Text & " " & frmA.lblAbout.Text
                                     frmA.btnOK.PerformClick()
                                     dlgResult = frmA.DialogResult
                                     ' Closed here all the same, so that a broken OK fails the test instead of hanging it.
                                     If dlgResult <> DialogResult.OK Then frmA.Close()
                                 End Sub
            tmr.Interval = 100
            tmr.Start()

            frm.MenuItem6.PerformClick()

            Assert.Contains("Numerical Bible", strShown)
            Assert.Equal(DialogResult.OK, dlgResult)
            Assert.Empty(Application.OpenForms.OfType(Of frmAbout)())
        End Using
    End Sub
End Class
