<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class updating
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        ProgressBar1 = New ProgressBar()
        Label1 = New Label()
        Button1 = New Button()
        SuspendLayout()
        ' 
        ' ProgressBar1
        ' 
        ProgressBar1.Location = New Point(13, 29)
        ProgressBar1.Name = "ProgressBar1"
        ProgressBar1.Size = New Size(241, 22)
        ProgressBar1.Step = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        ProgressBar1.TabIndex = 0
        ProgressBar1.Value = 100
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(43, 9)
        Label1.Name = "Label1"
        Label1.Size = New Size(109, 13)
        Label1.TabIndex = 1
        Label1.Text = "working on updates..."
        ' 
        ' Button1
        ' 
        Button1.FlatStyle = FlatStyle.System
        Button1.Location = New Point(181, 6)
        Button1.Name = "Button1"
        Button1.Size = New Size(73, 19)
        Button1.TabIndex = 2
        Button1.Text = "open"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' updating
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Linen
        ClientSize = New Size(266, 57)
        Controls.Add(Button1)
        Controls.Add(Label1)
        Controls.Add(ProgressBar1)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Name = "updating"
        Text = "Windows Panel - Updating"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
End Class
