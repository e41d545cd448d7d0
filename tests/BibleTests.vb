''' <summary>
''' Drives the main form's menus to open and close verse windows as MDI children, and types paging
''' keys into the verse box, checking focus, disposal and scroll position. Each test shows a fresh
''' main form, and TopLine reads the first visible line the same way frmBible does.
''' </summary>
Public Class BibleTests
    <Fact>
    Public Sub FileNewOpensVersesWindowWithFocus()
        Using frmM As New frmMain
            frmM.Show()

            frmM.mnuFileNew.PerformClick()

            Dim frm As frmBible = Assert.IsType(Of frmBible)(frmM.ActiveMdiChild)
            Assert.True(frm.rtxtVerses.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub FileCloseClosesActiveWindow()
        Using frmM As New frmMain
            frmM.Show()
            frmM.mnuFileNew.PerformClick()
            frmM.mnuFileNew.PerformClick()
            Dim frmLast As Form = frmM.ActiveMdiChild

            ' The test expects MenuItem3 to close the active child. DoEvents lets the close finish
            ' before the checks, and a third click with no child left must keep the main form up.
            frmM.MenuItem3.PerformClick()
            Application.DoEvents()

            Assert.True(frmLast.IsDisposed)
            Assert.Single(frmM.MdiChildren)
            frmM.MenuItem3.PerformClick()
            Application.DoEvents()
            Assert.Empty(frmM.MdiChildren)
            frmM.MenuItem3.PerformClick()
            Assert.True(frmM.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PlusAndMinusPageTheVerses()
        Using frmM As New frmMain
            frmM.Show()
            frmM.mnuFileNew.PerformClick()
            Dim frm As frmBible = frmM.ActiveMdiChild
            ' Long verses wrap, so the view has more lines than the text has verses.
            Dim strText As String = String.Join(vbLf, Enumerable.Range(1, 20).Select(Function(i) "Verse " & i & " " & String.Join(" ", Enumerable.Repeat("word", 40))))
            frm.rtxtVerses.Text = strText
            frm.rtxtVerses.SelectionStart = 0
            frm.rtxtVerses.ScrollToCaret()

            TypeChar(frm.rtxtVerses, "+"c)
            Dim intDown As Integer = TopLine(frm)
            TypeChar(frm.rtxtVerses, "+"c)
            Dim intTwoDown As Integer = TopLine(frm)
            TypeChar(frm.rtxtVerses, "-"c)

            Assert.InRange(intDown, 10, 30)
            Assert.Equal(2 * intDown, intTwoDown, 1)
            Assert.InRange(TopLine(frm), intDown - 1, intDown)
            ' Shows that e.Handled kept both "+" and "-" out of the text.
            Assert.Equal(strText, frm.rtxtVerses.Text)
        End Using
    End Sub

    ' Sends the character as X delivers a typed key, so the text box inserts it unless handled.
    Private Sub TypeChar(ByVal ctl As Control, ByVal chrKey As Char)
        ' 0x102 is the Windows WM_CHAR message; passing it to the protected WndProc through
        ' reflection makes KeyPress fire as if the key were typed.
        Dim m As Message = Message.Create(ctl.Handle, &H102, New IntPtr(AscW(chrKey)), IntPtr.Zero)
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, New Object() {m})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The line under client point (1,1) is the first visible line.
    ''' </summary>
    Private Function TopLine(ByVal frm As frmBible) As Integer
        Return frm.rtxtVerses.GetLineFromCharIndex(frm.rtxtVerses.GetCharIndexFromPosition(New Point(1, 1)))
    End Function
End Class
