Partial Public Class frmBible
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' "+" pages the verses down one screenful and "-" pages them up, as the sum box's startup
    ''' text tells the user. Neither character goes into the text.
    ''' </summary>
    Private Sub rtxtVerses_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rtxtVerses.KeyPress
        Dim intTopLine As Integer
        Dim intPageLines As Integer
        Dim intLine As Integer

        If e.KeyChar <> "+"c And e.KeyChar <> "-"c Then Exit Sub
        e.Handled = True

        ' The view scrolls only as far as the caret needs, so the caret goes to the last line of
        ' the next screenful, or to the first line of the one before.
        intTopLine = Me.rtxtVerses.GetLineFromCharIndex(Me.rtxtVerses.GetCharIndexFromPosition(New Point(1, 1)))
        intPageLines = Me.rtxtVerses.ClientSize.Height \ Me.rtxtVerses.Font.Height
        If e.KeyChar = "+"c Then
            intLine = Math.Min(intTopLine + 2 * intPageLines - 1, Me.rtxtVerses.GetLineFromCharIndex(Me.rtxtVerses.TextLength))
        Else
            intLine = Math.Max(intTopLine - intPageLines, 0)
        End If
        Me.rtxtVerses.SelectionStart = Me.rtxtVerses.GetFirstCharIndexFromLine(intLine)
        Me.rtxtVerses.ScrollToCaret()
    End Sub
End Class
