<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SumPanelTests
    <Fact>
    Public Sub TypedTextShowsTotalsAndPNF()
        Using frm As New frmMain
            ' With no text yet, the total is 0, which Factors renders as "0".
            Assert.Equal("PNF: 0", frm.lblPNF.Text)

            ' Setting Text alone, with the form never shown, must refresh all four labels: 913 +
            ' 373 = 1286 = 2 x 643.
            frm.rtxtSumWords.Text = "בראשית λογος"

            Assert.Equal("Hebrew: 913", frm.lblHTotal.Text)
            Assert.Equal("Greek: 373", frm.lblGTotal.Text)
            Assert.Equal("Total: 1286", frm.lblTotal.Text)
            Assert.Equal("PNF: 2 x 643", frm.lblPNF.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HebrewRules()
        ' The final forms of kaf, mem, nun, pe and tsadi count the same as their ordinary letters.
        Assert.Equal(Hebrew2Numeric("כמנפצ"), Hebrew2Numeric("ךםןףץ"))
        ' Shin keeps 300 with either dot, and a letter under vowel points keeps its own value.
        Assert.Equal(300L, Hebrew2Numeric("שׁ"))
        Assert.Equal(300L, Hebrew2Numeric("שׂ"))
        Assert.Equal(2L, Hebrew2Numeric("בְּ"))
        ' Two letters across a CRLF: 1 + 2 = 3, so the line break adds nothing.
        Assert.Equal(3L, Hebrew2Numeric("א" & vbCrLf & "ב"))
        Assert.Equal(0L, Hebrew2Numeric("λογος"))
        Assert.Equal(0L, Hebrew2Numeric(""))
    End Sub

    <Fact>
    Public Sub GreekRules()
        ' Capitals count 0, while final sigma counts 200 like sigma.
        Assert.Equal(0L, Greek2Numeric("ΛΟΓΟΣ"))
        Assert.Equal(200L, Greek2Numeric("ς"))
        Assert.Equal(7L, Greek2Numeric("ζ"))
        Assert.Equal(0L, Greek2Numeric("בראשית"))
        Assert.Equal(0L, Greek2Numeric(""))
    End Sub

    <Fact>
    Public Sub DoubleClickSelectsAll()
        Using frm As New frmMain
            frm.Show()
            ' A left-button event with a click count of 2 reaches the box as a double-click
            ' without real mouse input.
            GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.rtxtSumWords, New Object() {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})

            ' Mono's SelectAll also takes the end of the document, one past the text.
            Assert.Equal(0, frm.rtxtSumWords.SelectionStart)
            Assert.InRange(frm.rtxtSumWords.SelectionLength, frm.rtxtSumWords.TextLength, frm.rtxtSumWords.TextLength + 1)
        End Using
    End Sub

    <Fact>
    Public Sub RightClickPastePastesWordCopiedFromVerses()
        Using frm As New frmMain
            frm.Show()
            frm.mnuFileNew.PerformClick()
            Dim frmB As frmBible = frm.ActiveMdiChild
            frmB.rtxtVerses.Text = "λογος"
            frmB.rtxtVerses.SelectAll()
            frmB.rtxtVerses.Copy()
            ' Cleared so that the total comes only from the pasted word.
            frm.rtxtSumWords.Clear()

            ' MenuItem2 is expected to paste the Greek word copied from the verses, giving a Greek
            ' total of 373.
            frm.MenuItem2.PerformClick()

            Assert.Equal("Greek: 373", frm.lblGTotal.Text)
        End Using
    End Sub
End Class
