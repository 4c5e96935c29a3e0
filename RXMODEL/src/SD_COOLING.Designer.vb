<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SD_COOLING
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
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Image1_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image3_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image3_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image6_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image6_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image7_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image7_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image7_2 As System.Windows.Forms.PictureBox
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Image1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image2 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image3 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image4 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image5 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image6 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image7 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SD_COOLING))
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Image1_0 = New System.Windows.Forms.PictureBox
        Me._Image1_1 = New System.Windows.Forms.PictureBox
        Me._Image2_0 = New System.Windows.Forms.PictureBox
        Me._Image2_1 = New System.Windows.Forms.PictureBox
        Me._Image3_0 = New System.Windows.Forms.PictureBox
        Me._Image3_1 = New System.Windows.Forms.PictureBox
        Me._Image4_0 = New System.Windows.Forms.PictureBox
        Me._Image4_1 = New System.Windows.Forms.PictureBox
        Me._Image5_0 = New System.Windows.Forms.PictureBox
        Me._Image5_1 = New System.Windows.Forms.PictureBox
        Me._Image6_0 = New System.Windows.Forms.PictureBox
        Me._Image6_1 = New System.Windows.Forms.PictureBox
        Me._Image7_0 = New System.Windows.Forms.PictureBox
        Me._Image7_1 = New System.Windows.Forms.PictureBox
        Me._Image7_2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Image1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image2 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image3 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image4 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image5 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image6 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image7 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.White
        Me._Label1_0.ForeColor = System.Drawing.Color.Black
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_0, "Label1(0)")
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(4, 4)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.White
        Me._Label1_1.ForeColor = System.Drawing.Color.Black
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_1, "Label1(1)")
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(93, 4)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.White
        Me._Label1_2.ForeColor = System.Drawing.Color.Black
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_2, "Label1(2)")
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(182, 4)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.White
        Me._Label1_3.ForeColor = System.Drawing.Color.Black
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_3, "Label1(3)")
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(271, 4)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.White
        Me._Label1_4.ForeColor = System.Drawing.Color.Black
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_4, "Label1(4)")
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(4, 22)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.White
        Me._Label1_5.ForeColor = System.Drawing.Color.Black
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_5, "Label1(5)")
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(93, 22)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.White
        Me._Label1_6.ForeColor = System.Drawing.Color.Black
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_6, "Label1(6)")
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(182, 22)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.White
        Me._Label1_7.ForeColor = System.Drawing.Color.Black
        Me._Label1_7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_7, "Label1(7)")
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(271, 22)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.White
        Me._Label1_8.ForeColor = System.Drawing.Color.Black
        Me._Label1_8.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_8, "Label1(8)")
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(4, 40)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.White
        Me._Label1_9.ForeColor = System.Drawing.Color.Black
        Me._Label1_9.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_9, "Label1(9)")
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(93, 40)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.Size = New System.Drawing.Size(86, 15)
        '
        '_Image1_0
        '
        Me._Image1_0.Image = CType(resources.GetObject("_Image1_0.Image"), System.Drawing.Image)
        Me._Image1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.SetIndex(Me._Image1_0, CType(0, Short))
        Me._Image1_0.Location = New System.Drawing.Point(4, 61)
        Me._Image1_0.Name = "_Image1_0"
        Me._Image1_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image1_1
        '
        Me._Image1_1.Image = CType(resources.GetObject("_Image1_1.Image"), System.Drawing.Image)
        Me._Image1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.SetIndex(Me._Image1_1, CType(1, Short))
        Me._Image1_1.Location = New System.Drawing.Point(31, 61)
        Me._Image1_1.Name = "_Image1_1"
        Me._Image1_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_0
        '
        Me._Image2_0.Image = CType(resources.GetObject("_Image2_0.Image"), System.Drawing.Image)
        Me._Image2_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_0, CType(0, Short))
        Me._Image2_0.Location = New System.Drawing.Point(4, 91)
        Me._Image2_0.Name = "_Image2_0"
        Me._Image2_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_1
        '
        Me._Image2_1.Image = CType(resources.GetObject("_Image2_1.Image"), System.Drawing.Image)
        Me._Image2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_1, CType(1, Short))
        Me._Image2_1.Location = New System.Drawing.Point(31, 91)
        Me._Image2_1.Name = "_Image2_1"
        Me._Image2_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image3_0
        '
        Me._Image3_0.Image = CType(resources.GetObject("_Image3_0.Image"), System.Drawing.Image)
        Me._Image3_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image3.SetIndex(Me._Image3_0, CType(0, Short))
        Me._Image3_0.Location = New System.Drawing.Point(4, 121)
        Me._Image3_0.Name = "_Image3_0"
        Me._Image3_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image3_1
        '
        Me._Image3_1.Image = CType(resources.GetObject("_Image3_1.Image"), System.Drawing.Image)
        Me._Image3_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image3.SetIndex(Me._Image3_1, CType(1, Short))
        Me._Image3_1.Location = New System.Drawing.Point(31, 121)
        Me._Image3_1.Name = "_Image3_1"
        Me._Image3_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image4_0
        '
        Me._Image4_0.Image = CType(resources.GetObject("_Image4_0.Image"), System.Drawing.Image)
        Me._Image4_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.SetIndex(Me._Image4_0, CType(0, Short))
        Me._Image4_0.Location = New System.Drawing.Point(4, 151)
        Me._Image4_0.Name = "_Image4_0"
        Me._Image4_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image4_1
        '
        Me._Image4_1.Image = CType(resources.GetObject("_Image4_1.Image"), System.Drawing.Image)
        Me._Image4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.SetIndex(Me._Image4_1, CType(1, Short))
        Me._Image4_1.Location = New System.Drawing.Point(31, 151)
        Me._Image4_1.Name = "_Image4_1"
        Me._Image4_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image5_0
        '
        Me._Image5_0.Image = CType(resources.GetObject("_Image5_0.Image"), System.Drawing.Image)
        Me._Image5_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image5.SetIndex(Me._Image5_0, CType(0, Short))
        Me._Image5_0.Location = New System.Drawing.Point(4, 181)
        Me._Image5_0.Name = "_Image5_0"
        Me._Image5_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image5_1
        '
        Me._Image5_1.Image = CType(resources.GetObject("_Image5_1.Image"), System.Drawing.Image)
        Me._Image5_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image5.SetIndex(Me._Image5_1, CType(1, Short))
        Me._Image5_1.Location = New System.Drawing.Point(31, 181)
        Me._Image5_1.Name = "_Image5_1"
        Me._Image5_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image6_0
        '
        Me._Image6_0.Image = CType(resources.GetObject("_Image6_0.Image"), System.Drawing.Image)
        Me._Image6_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image6.SetIndex(Me._Image6_0, CType(0, Short))
        Me._Image6_0.Location = New System.Drawing.Point(4, 211)
        Me._Image6_0.Name = "_Image6_0"
        Me._Image6_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image6_1
        '
        Me._Image6_1.Image = CType(resources.GetObject("_Image6_1.Image"), System.Drawing.Image)
        Me._Image6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image6.SetIndex(Me._Image6_1, CType(1, Short))
        Me._Image6_1.Location = New System.Drawing.Point(31, 211)
        Me._Image6_1.Name = "_Image6_1"
        Me._Image6_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image7_0
        '
        Me._Image7_0.Image = CType(resources.GetObject("_Image7_0.Image"), System.Drawing.Image)
        Me._Image7_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image7.SetIndex(Me._Image7_0, CType(0, Short))
        Me._Image7_0.Location = New System.Drawing.Point(4, 241)
        Me._Image7_0.Name = "_Image7_0"
        Me._Image7_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image7_1
        '
        Me._Image7_1.Image = CType(resources.GetObject("_Image7_1.Image"), System.Drawing.Image)
        Me._Image7_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image7.SetIndex(Me._Image7_1, CType(1, Short))
        Me._Image7_1.Location = New System.Drawing.Point(31, 241)
        Me._Image7_1.Name = "_Image7_1"
        Me._Image7_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image7_2
        '
        Me._Image7_2.Image = CType(resources.GetObject("_Image7_2.Image"), System.Drawing.Image)
        Me._Image7_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image7.SetIndex(Me._Image7_2, CType(2, Short))
        Me._Image7_2.Location = New System.Drawing.Point(58, 241)
        Me._Image7_2.Name = "_Image7_2"
        Me._Image7_2.Size = New System.Drawing.Size(24, 24)
        '
        'SD_COOLING
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(370, 208)
        Me.Controls.Add(Me._Image7_2)
        Me.Controls.Add(Me._Image7_1)
        Me.Controls.Add(Me._Image7_0)
        Me.Controls.Add(Me._Image6_1)
        Me.Controls.Add(Me._Image6_0)
        Me.Controls.Add(Me._Image5_1)
        Me.Controls.Add(Me._Image5_0)
        Me.Controls.Add(Me._Image4_1)
        Me.Controls.Add(Me._Image4_0)
        Me.Controls.Add(Me._Image3_1)
        Me.Controls.Add(Me._Image3_0)
        Me.Controls.Add(Me._Image2_1)
        Me.Controls.Add(Me._Image2_0)
        Me.Controls.Add(Me._Image1_1)
        Me.Controls.Add(Me._Image1_0)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "SD_COOLING"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Shutdown Cooling"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
