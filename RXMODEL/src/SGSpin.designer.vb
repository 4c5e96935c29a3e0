<System.ComponentModel.DefaultEvent("SpinUp")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SGSpin
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.ArrowUp = New System.Windows.Forms.PictureBox
        Me.ArrowDown = New System.Windows.Forms.PictureBox
        CType(Me.ArrowUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArrowDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ArrowUp
        '
        Me.ArrowUp.BackColor = System.Drawing.Color.Transparent
        Me.ArrowUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ArrowUp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArrowUp.Image = Global.RXMODEL.My.Resources.Resources.sbTopInactive
        Me.ArrowUp.InitialImage = Nothing
        Me.ArrowUp.Location = New System.Drawing.Point(0, 0)
        Me.ArrowUp.Name = "ArrowUp"
        Me.ArrowUp.Size = New System.Drawing.Size(16, 16)
        Me.ArrowUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ArrowUp.TabIndex = 5
        Me.ArrowUp.TabStop = False
        '
        'ArrowDown
        '
        Me.ArrowDown.BackColor = System.Drawing.Color.Transparent
        Me.ArrowDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ArrowDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArrowDown.Image = Global.RXMODEL.My.Resources.Resources.sbBottomInactive
        Me.ArrowDown.InitialImage = Nothing
        Me.ArrowDown.Location = New System.Drawing.Point(0, 17)
        Me.ArrowDown.Name = "ArrowDown"
        Me.ArrowDown.Size = New System.Drawing.Size(16, 16)
        Me.ArrowDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ArrowDown.TabIndex = 4
        Me.ArrowDown.TabStop = False
        '
        'SGSpin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = Global.RXMODEL.My.Resources.Resources.sbBack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.ArrowUp)
        Me.Controls.Add(Me.ArrowDown)
        Me.DoubleBuffered = True
        Me.Name = "SGSpin"
        Me.Size = New System.Drawing.Size(16, 32)
        CType(Me.ArrowUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArrowDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ArrowDown As System.Windows.Forms.PictureBox
    Friend WithEvents ArrowUp As System.Windows.Forms.PictureBox

End Class
