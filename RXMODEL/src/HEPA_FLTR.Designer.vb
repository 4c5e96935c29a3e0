<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HEPA_FLTR
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = MainForm
        MainForm.Show()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Image2_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image3_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image3_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_2 As System.Windows.Forms.PictureBox
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Image2 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image3 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HEPA_FLTR))
        Me._Label4_0 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._Image2_0 = New System.Windows.Forms.PictureBox
        Me._Image2_1 = New System.Windows.Forms.PictureBox
        Me._Image3_0 = New System.Windows.Forms.PictureBox
        Me._Image3_1 = New System.Windows.Forms.PictureBox
        Me._Image1_0 = New System.Windows.Forms.PictureBox
        Me._Image1_1 = New System.Windows.Forms.PictureBox
        Me._Image1_2 = New System.Windows.Forms.PictureBox
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Image2 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image3 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.Color.White
        Me._Label4_0.ForeColor = System.Drawing.Color.Black
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label4_0, "Label4(0)")
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(4, 4)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.Color.White
        Me._Label4_1.ForeColor = System.Drawing.Color.Black
        Me._Label4_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label4_1, "Label4(1)")
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(93, 4)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.Size = New System.Drawing.Size(86, 15)
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.Color.White
        Me._Label4_2.ForeColor = System.Drawing.Color.Black
        Me._Label4_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label4_2, "Label4(2)")
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(4, 22)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.Size = New System.Drawing.Size(86, 15)
        '
        '_Image2_0
        '
        Me._Image2_0.Image = CType(resources.GetObject("_Image2_0.Image"), System.Drawing.Image)
        Me._Image2_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_0, CType(0, Short))
        Me._Image2_0.Location = New System.Drawing.Point(4, 43)
        Me._Image2_0.Name = "_Image2_0"
        Me._Image2_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_1
        '
        Me._Image2_1.Image = CType(resources.GetObject("_Image2_1.Image"), System.Drawing.Image)
        Me._Image2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_1, CType(1, Short))
        Me._Image2_1.Location = New System.Drawing.Point(31, 43)
        Me._Image2_1.Name = "_Image2_1"
        Me._Image2_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image3_0
        '
        Me._Image3_0.Image = CType(resources.GetObject("_Image3_0.Image"), System.Drawing.Image)
        Me._Image3_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image3.SetIndex(Me._Image3_0, CType(0, Short))
        Me._Image3_0.Location = New System.Drawing.Point(4, 73)
        Me._Image3_0.Name = "_Image3_0"
        Me._Image3_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image3_1
        '
        Me._Image3_1.Image = CType(resources.GetObject("_Image3_1.Image"), System.Drawing.Image)
        Me._Image3_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image3.SetIndex(Me._Image3_1, CType(1, Short))
        Me._Image3_1.Location = New System.Drawing.Point(31, 73)
        Me._Image3_1.Name = "_Image3_1"
        Me._Image3_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image1_0
        '
        Me._Image1_0.Image = CType(resources.GetObject("_Image1_0.Image"), System.Drawing.Image)
        Me._Image1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.SetIndex(Me._Image1_0, CType(0, Short))
        Me._Image1_0.Location = New System.Drawing.Point(4, 103)
        Me._Image1_0.Name = "_Image1_0"
        Me._Image1_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image1_1
        '
        Me._Image1_1.Image = CType(resources.GetObject("_Image1_1.Image"), System.Drawing.Image)
        Me._Image1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.SetIndex(Me._Image1_1, CType(1, Short))
        Me._Image1_1.Location = New System.Drawing.Point(31, 103)
        Me._Image1_1.Name = "_Image1_1"
        Me._Image1_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image1_2
        '
        Me._Image1_2.Image = CType(resources.GetObject("_Image1_2.Image"), System.Drawing.Image)
        Me._Image1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.SetIndex(Me._Image1_2, CType(2, Short))
        Me._Image1_2.Location = New System.Drawing.Point(58, 103)
        Me._Image1_2.Name = "_Image1_2"
        Me._Image1_2.Size = New System.Drawing.Size(24, 24)
        '
        'HEPA_FLTR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(228, 139)
        Me.Controls.Add(Me._Image1_2)
        Me.Controls.Add(Me._Image1_1)
        Me.Controls.Add(Me._Image1_0)
        Me.Controls.Add(Me._Image3_1)
        Me.Controls.Add(Me._Image3_0)
        Me.Controls.Add(Me._Image2_1)
        Me.Controls.Add(Me._Image2_0)
        Me.Controls.Add(Me._Label4_2)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me._Label4_0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "HEPA_FLTR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "HEPA Filters"
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
