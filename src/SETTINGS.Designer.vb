<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SETTINGS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SETTINGS))
        Me.Gamename = New System.Windows.Forms.TextBox()
        Me.Vers = New System.Windows.Forms.TextBox()
        Me.Background = New System.Windows.Forms.PictureBox()
        CType(Me.Background, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Gamename
        '
        Me.Gamename.Location = New System.Drawing.Point(12, 12)
        Me.Gamename.Name = "Gamename"
        Me.Gamename.Size = New System.Drawing.Size(200, 20)
        Me.Gamename.TabIndex = 0
        Me.Gamename.Text = "MonJeu"
        '
        'Vers
        '
        Me.Vers.Location = New System.Drawing.Point(12, 38)
        Me.Vers.Name = "Vers"
        Me.Vers.Size = New System.Drawing.Size(200, 20)
        Me.Vers.TabIndex = 1
        Me.Vers.Text = " 1.0"
        '
        'Background
        '
        Me.Background.Image = CType(resources.GetObject("Background.Image"), System.Drawing.Image)
        Me.Background.Location = New System.Drawing.Point(12, 64)
        Me.Background.Name = "Background"
        Me.Background.Size = New System.Drawing.Size(200, 110)
        Me.Background.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Background.TabIndex = 2
        Me.Background.TabStop = False
        '
        'SETTINGS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 186)
        Me.Controls.Add(Me.Background)
        Me.Controls.Add(Me.Vers)
        Me.Controls.Add(Me.Gamename)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SETTINGS"
        Me.Text = "SETTINGS"
        CType(Me.Background, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Gamename As System.Windows.Forms.TextBox
    Friend WithEvents Vers As System.Windows.Forms.TextBox
    Friend WithEvents Background As System.Windows.Forms.PictureBox
End Class
