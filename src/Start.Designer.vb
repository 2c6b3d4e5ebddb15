<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Start
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.CMDenglish = New System.Windows.Forms.Button()
        Me.CMDgerman = New System.Windows.Forms.Button()
        Me.CMDfrench = New System.Windows.Forms.Button()
        Me.CMDspanish = New System.Windows.Forms.Button()
        Me.CMDitalian = New System.Windows.Forms.Button()
        Me.CMDdutch = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CMDenglish
        '
        Me.CMDenglish.Location = New System.Drawing.Point(12, 12)
        Me.CMDenglish.Name = "CMDenglish"
        Me.CMDenglish.Size = New System.Drawing.Size(145, 25)
        Me.CMDenglish.TabIndex = 0
        Me.CMDenglish.Text = "English"
        '
        'CMDgerman
        '
        Me.CMDgerman.Location = New System.Drawing.Point(12, 43)
        Me.CMDgerman.Name = "CMDgerman"
        Me.CMDgerman.Size = New System.Drawing.Size(145, 25)
        Me.CMDgerman.TabIndex = 1
        Me.CMDgerman.Text = "Deutsch"
        '
        'CMDfrench
        '
        Me.CMDfrench.Location = New System.Drawing.Point(12, 74)
        Me.CMDfrench.Name = "CMDfrench"
        Me.CMDfrench.Size = New System.Drawing.Size(145, 25)
        Me.CMDfrench.TabIndex = 2
        Me.CMDfrench.Text = "Français"
        '
        'CMDspanish
        '
        Me.CMDspanish.Location = New System.Drawing.Point(12, 105)
        Me.CMDspanish.Name = "CMDspanish"
        Me.CMDspanish.Size = New System.Drawing.Size(145, 25)
        Me.CMDspanish.TabIndex = 3
        Me.CMDspanish.Text = "Español"
        '
        'CMDitalian
        '
        Me.CMDitalian.Location = New System.Drawing.Point(12, 136)
        Me.CMDitalian.Name = "CMDitalian"
        Me.CMDitalian.Size = New System.Drawing.Size(145, 25)
        Me.CMDitalian.TabIndex = 4
        Me.CMDitalian.Text = "Italiano"
        '
        'CMDdutch
        '
        Me.CMDdutch.Location = New System.Drawing.Point(12, 167)
        Me.CMDdutch.Name = "CMDdutch"
        Me.CMDdutch.Size = New System.Drawing.Size(145, 25)
        Me.CMDdutch.TabIndex = 5
        Me.CMDdutch.Text = "Nederlands"
        '
        'Start
        '
        Me.ClientSize = New System.Drawing.Size(169, 204)
        Me.Controls.Add(Me.CMDenglish)
        Me.Controls.Add(Me.CMDgerman)
        Me.Controls.Add(Me.CMDfrench)
        Me.Controls.Add(Me.CMDspanish)
        Me.Controls.Add(Me.CMDitalian)
        Me.Controls.Add(Me.CMDdutch)
        Me.Name = "Start"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TURBIsmart Configuration"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CMDenglish As System.Windows.Forms.Button
    Friend WithEvents CMDgerman As System.Windows.Forms.Button
    Friend WithEvents CMDfrench As System.Windows.Forms.Button
    Friend WithEvents CMDspanish As System.Windows.Forms.Button
    Friend WithEvents CMDitalian As System.Windows.Forms.Button
    Friend WithEvents CMDdutch As System.Windows.Forms.Button
End Class
