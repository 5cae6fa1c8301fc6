<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Obrazek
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Obrazek))
        Me.ObrazekVelky_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.ObrazekVelky_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ObrazekVelky_PictureBox
        '
        Me.ObrazekVelky_PictureBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ObrazekVelky_PictureBox.Image = My.Resources.Resources._1_dilci_vodic
        Me.ObrazekVelky_PictureBox.Location = New System.Drawing.Point(-2, -2)
        Me.ObrazekVelky_PictureBox.Name = "ObrazekVelky_PictureBox"
        Me.ObrazekVelky_PictureBox.Size = New System.Drawing.Size(644, 488)
        Me.ObrazekVelky_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ObrazekVelky_PictureBox.TabIndex = 0
        Me.ObrazekVelky_PictureBox.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(283, 524)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Zavřít"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Obrazek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(642, 559)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ObrazekVelky_PictureBox)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(658, 598)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(658, 598)
        Me.Name = "Obrazek"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E-VERIFIC - ilustrační schéma"
        CType(Me.ObrazekVelky_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ObrazekVelky_PictureBox As PictureBox
    Friend WithEvents Button1 As Button
End Class
