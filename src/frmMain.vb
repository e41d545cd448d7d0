' Main MDI window: File > New opens verse windows as child forms, and a side panel sums the letter
' values of whatever text is typed or pasted into its text box. Each text change runs the Hebrew
' and the Greek letter sums over the same text, shows both, adds them, and shows the factors
' string built from that total. Resizing the panel re-stacks the result labels under the text box.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub mnuFileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileNew.Click
        Dim frm As New frmBible

        ' The wait cursor covers building and showing the child form, and is reset once focus is
        ' in its verse box.
        Me.Cursor = Cursors.WaitCursor
        frm.MdiParent = Me
        frm.Show()
        frm.rtxtVerses.Focus()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub pnlSum_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlSum.Resize

        ' The box takes three quarters of the panel, and each label is placed 10 pixels below the
        ' one above it, so this order matters. A 400-pixel panel gives a 300-pixel box, with the
        ' Greek label at box top + 310.
        Me.rtxtSumWords.Height = Me.pnlSum.Height * 0.75

        Me.lblGTotal.Top = Me.rtxtSumWords.Top + Me.rtxtSumWords.Height + 10
        Me.lblHTotal.Top = Me.lblGTotal.Top + Me.lblGTotal.Height + 10
        Me.lblTotal.Top = Me.lblHTotal.Top + Me.lblHTotal.Height + 10
        Me.lblPNF.Top = Me.lblTotal.Top + Me.lblTotal.Height + 10
    End Sub

    Private Sub pnlSum_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlSum.Paint

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Plain text: Mono writes the rich text of a copied Greek or Hebrew word as escapes that
        ' paste back as other characters.
        Me.rtxtSumWords.Paste(DataFormats.GetFormat(DataFormats.UnicodeText))
    End Sub

    Private Sub rtxtSumWords_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtxtSumWords.TextChanged
        Dim lngHebrev As Long
        Dim lngGreek As Long
        Dim strPNF As String
        Dim objFact As Factors

        ' Each sum adds only its own alphabet, so mixed text works: "אα" gives Hebrew 1, Greek 1,
        ' total 2. Greek letters also reach the Hebrew sum's Case Else and are written to the
        ' console.
        lngHebrev = Hebrew2Numeric(Me.rtxtSumWords.Text)
        lngGreek = Greek2Numeric(Me.rtxtSumWords.Text)

        Me.lblHTotal.Text = "Hebrew: " & lngHebrev
        Me.lblGTotal.Text = "Greek: " & lngGreek
        Me.lblTotal.Text = "Total: " & lngHebrev + lngGreek

        ' The factors string comes from the combined total, not from either sum alone.
        objFact = New Factors(lngHebrev + lngGreek)
        strPNF = objFact.FactorsString
        objFact = Nothing
        Me.lblPNF.Text = "PNF: " & strPNF


    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

    End Sub

    Private Sub frmMain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

    End Sub

    Private Sub rtxtSumWords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtxtSumWords.Click

    End Sub

    Private Sub rtxtSumWords_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rtxtSumWords.MouseDown

        ' A double click selects all of the text, so a paste replaces it.
        If (e.Clicks = 2) Then
            Me.rtxtSumWords.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' File > Close closes the active verses window; with none open it does nothing.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If Not Me.ActiveMdiChild Is Nothing Then
            Me.ActiveMdiChild.Close()
        End If
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim frm As New frmAbout

        ' ShowDialog does not dispose the form on close, so it is disposed here.
        frm.ShowDialog()
        frm.Dispose()
    End Sub
End Class
