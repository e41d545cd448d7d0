Partial Public Class frmBible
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

    Friend WithEvents rtxtVerses As System.Windows.Forms.RichTextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.rtxtVerses = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'rtxtVerses
        '
        Me.rtxtVerses.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtxtVerses.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtVerses.Location = New System.Drawing.Point(0, 0)
        Me.rtxtVerses.Name = "rtxtVerses"
        Me.rtxtVerses.Size = New System.Drawing.Size(480, 320)
        Me.rtxtVerses.TabIndex = 0
        Me.rtxtVerses.Text = ""
        '
        'frmBible
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(480, 320)
        Me.Controls.Add(Me.rtxtVerses)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmBible"
        Me.Text = "Bible"
        Me.ResumeLayout(False)

    End Sub

End Class
