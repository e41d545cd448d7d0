Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileNew As System.Windows.Forms.MenuItem
    Friend WithEvents pnlSum As System.Windows.Forms.Panel
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents rtxtSumWords As System.Windows.Forms.RichTextBox
    Friend WithEvents lblPNF As System.Windows.Forms.Label
    Friend WithEvents cmnuPaste As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents lblHTotal As System.Windows.Forms.Label
    Friend WithEvents lblGTotal As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuFileNew = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.pnlSum = New System.Windows.Forms.Panel
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblGTotal = New System.Windows.Forms.Label
        Me.lblPNF = New System.Windows.Forms.Label
        Me.lblHTotal = New System.Windows.Forms.Label
        Me.rtxtSumWords = New System.Windows.Forms.RichTextBox
        Me.cmnuPaste = New System.Windows.Forms.ContextMenu
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.pnlSum.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem4, Me.MenuItem5})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileNew, Me.MenuItem3})
        Me.MenuItem1.Text = "&File"
        '
        'mnuFileNew
        '
        Me.mnuFileNew.Index = 0
        Me.mnuFileNew.Text = "&New"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "&Close"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.MdiList = True
        Me.MenuItem4.Text = "&Window"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 2
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6})
        Me.MenuItem5.Text = "Help"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "About"
        '
        'pnlSum
        '
        Me.pnlSum.Controls.Add(Me.Splitter1)
        Me.pnlSum.Controls.Add(Me.lblTotal)
        Me.pnlSum.Controls.Add(Me.lblGTotal)
        Me.pnlSum.Controls.Add(Me.lblPNF)
        Me.pnlSum.Controls.Add(Me.lblHTotal)
        Me.pnlSum.Controls.Add(Me.rtxtSumWords)
        Me.pnlSum.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlSum.Location = New System.Drawing.Point(688, 0)
        Me.pnlSum.Name = "pnlSum"
        Me.pnlSum.Size = New System.Drawing.Size(104, 453)
        Me.pnlSum.TabIndex = 3
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 453)
        Me.Splitter1.TabIndex = 5
        Me.Splitter1.TabStop = False
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(0, 256)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(100, 16)
        Me.lblTotal.TabIndex = 4
        Me.lblTotal.Text = "Total"
        '
        'lblGTotal
        '
        Me.lblGTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGTotal.Location = New System.Drawing.Point(0, 232)
        Me.lblGTotal.Name = "lblGTotal"
        Me.lblGTotal.Size = New System.Drawing.Size(100, 16)
        Me.lblGTotal.TabIndex = 3
        Me.lblGTotal.Text = "Greek"
        '
        'lblPNF
        '
        Me.lblPNF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPNF.Location = New System.Drawing.Point(0, 288)
        Me.lblPNF.Name = "lblPNF"
        Me.lblPNF.Size = New System.Drawing.Size(100, 144)
        Me.lblPNF.TabIndex = 2
        Me.lblPNF.Text = "PNF"
        '
        'lblHTotal
        '
        Me.lblHTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHTotal.Location = New System.Drawing.Point(0, 208)
        Me.lblHTotal.Name = "lblHTotal"
        Me.lblHTotal.Size = New System.Drawing.Size(100, 16)
        Me.lblHTotal.TabIndex = 1
        Me.lblHTotal.Text = "Hebrew"
        '
        'rtxtSumWords
        '
        Me.rtxtSumWords.ContextMenu = Me.cmnuPaste
        Me.rtxtSumWords.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtSumWords.Location = New System.Drawing.Point(0, 0)
        Me.rtxtSumWords.Name = "rtxtSumWords"
        Me.rtxtSumWords.Size = New System.Drawing.Size(100, 200)
        Me.rtxtSumWords.TabIndex = 0
        Me.rtxtSumWords.Text = "Right click to paste and double click to select all. Use ""+"" key to page down and" & _
            " ""-"" to page up."
        '
        'cmnuPaste
        '
        Me.cmnuPaste.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Paste"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(792, 453)
        Me.Controls.Add(Me.pnlSum)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.Text = "Numerical Bible"
        Me.pnlSum.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
