Partial Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.lblAbout.Text = "Numerical Bible" & vbCrLf & "Version " & My.Application.Info.Version.ToString()
    End Sub
End Class
