<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class napoveda_obrazek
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(napoveda_obrazek))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.obrazek_PictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.obrazek_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(333, 468)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Zavřít"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'obrazek_PictureBox
        '
        Me.obrazek_PictureBox.Image = My.Resources.Resources.napoveda1
        Me.obrazek_PictureBox.Location = New System.Drawing.Point(2, 1)
        Me.obrazek_PictureBox.Name = "obrazek_PictureBox"
        Me.obrazek_PictureBox.Size = New System.Drawing.Size(737, 451)
        Me.obrazek_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.obrazek_PictureBox.TabIndex = 0
        Me.obrazek_PictureBox.TabStop = False
        '
        'napoveda_obrazek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 506)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.obrazek_PictureBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(756, 545)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(756, 545)
        Me.Name = "napoveda_obrazek"
        Me.Text = "E-VERIFIC - nápověda - obrázek"
        CType(Me.obrazek_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents obrazek_PictureBox As PictureBox
    Friend WithEvents Button1 As Button
End Class
