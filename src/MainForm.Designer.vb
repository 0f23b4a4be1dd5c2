<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.UpTools = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnOpenPicture = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtAspect = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnCalculate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtResolution = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.pbMain = New System.Windows.Forms.PictureBox()
        Me.ofdPhoto = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAspectRatio = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumResult = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Num2Custom = New System.Windows.Forms.NumericUpDown()
        Me.Num1Custom = New System.Windows.Forms.NumericUpDown()
        Me.TimerWait = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.btnTaltaNia = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UpTools.SuspendLayout()
        CType(Me.pbMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num2Custom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num1Custom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UpTools
        '
        Me.UpTools.BackColor = System.Drawing.Color.Transparent
        Me.UpTools.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UpTools.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.UpTools.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.UpTools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.btnOpenPicture, Me.ToolStripSeparator7, Me.ToolStripSeparator2, Me.txtAspect, Me.ToolStripSeparator4, Me.btnCalculate, Me.ToolStripSeparator12, Me.txtResolution, Me.ToolStripSeparator1})
        Me.UpTools.Location = New System.Drawing.Point(0, 0)
        Me.UpTools.Name = "UpTools"
        Me.UpTools.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.UpTools.Size = New System.Drawing.Size(622, 50)
        Me.UpTools.TabIndex = 22
        Me.UpTools.Text = "ToolStrip1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 50)
        '
        'btnOpenPicture
        '
        Me.btnOpenPicture.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOpenPicture.Image = CType(resources.GetObject("btnOpenPicture.Image"), System.Drawing.Image)
        Me.btnOpenPicture.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOpenPicture.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOpenPicture.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpenPicture.Name = "btnOpenPicture"
        Me.btnOpenPicture.Size = New System.Drawing.Size(69, 47)
        Me.btnOpenPicture.Text = "Find Photo"
        Me.btnOpenPicture.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOpenPicture.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOpenPicture.ToolTipText = "Open Wallpaper"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 50)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 50)
        '
        'txtAspect
        '
        Me.txtAspect.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.txtAspect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAspect.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtAspect.Name = "txtAspect"
        Me.txtAspect.Size = New System.Drawing.Size(100, 50)
        Me.txtAspect.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        Me.txtAspect.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 50)
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnCalculate.Image = CType(resources.GetObject("btnCalculate.Image"), System.Drawing.Image)
        Me.btnCalculate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCalculate.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCalculate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(59, 47)
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCalculate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCalculate.ToolTipText = "Open Wallpaper"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 50)
        '
        'txtResolution
        '
        Me.txtResolution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtResolution.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtResolution.Name = "txtResolution"
        Me.txtResolution.Size = New System.Drawing.Size(160, 50)
        Me.txtResolution.TextBox.MinimumSize = New System.Drawing.Size(160, 0)
        Me.txtResolution.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 50)
        '
        'pbMain
        '
        Me.pbMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMain.Location = New System.Drawing.Point(0, 89)
        Me.pbMain.Name = "pbMain"
        Me.pbMain.Size = New System.Drawing.Size(622, 353)
        Me.pbMain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbMain.TabIndex = 23
        Me.pbMain.TabStop = False
        '
        'ofdPhoto
        '
        Me.ofdPhoto.Filter = "Images|*.jpg;*.png;*.bmp;*.jpeg"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtAspectRatio)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.NumResult)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Num2Custom)
        Me.Panel1.Controls.Add(Me.Num1Custom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(622, 39)
        Me.Panel1.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(441, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 23)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "AspectRatio:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAspectRatio
        '
        Me.txtAspectRatio.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtAspectRatio.Location = New System.Drawing.Point(523, 8)
        Me.txtAspectRatio.Name = "txtAspectRatio"
        Me.txtAspectRatio.Size = New System.Drawing.Size(90, 23)
        Me.txtAspectRatio.TabIndex = 6
        Me.txtAspectRatio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(283, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Result:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumResult
        '
        Me.NumResult.DecimalPlaces = 3
        Me.NumResult.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumResult.Location = New System.Drawing.Point(340, 8)
        Me.NumResult.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.NumResult.Name = "NumResult"
        Me.NumResult.Size = New System.Drawing.Size(95, 23)
        Me.NumResult.TabIndex = 4
        Me.NumResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(139, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Height:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Width:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Num2Custom
        '
        Me.Num2Custom.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Num2Custom.Location = New System.Drawing.Point(200, 8)
        Me.Num2Custom.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Num2Custom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num2Custom.Name = "Num2Custom"
        Me.Num2Custom.Size = New System.Drawing.Size(77, 23)
        Me.Num2Custom.TabIndex = 1
        Me.Num2Custom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num2Custom.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'Num1Custom
        '
        Me.Num1Custom.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Num1Custom.Location = New System.Drawing.Point(60, 8)
        Me.Num1Custom.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Num1Custom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num1Custom.Name = "Num1Custom"
        Me.Num1Custom.Size = New System.Drawing.Size(73, 23)
        Me.Num1Custom.TabIndex = 0
        Me.Num1Custom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num1Custom.Value = New Decimal(New Integer() {800, 0, 0, 0})
        '
        'TimerWait
        '
        Me.TimerWait.Interval = 3000
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnTaltaNia})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 442)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.Size = New System.Drawing.Size(622, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 25
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnTaltaNia
        '
        Me.btnTaltaNia.IsLink = True
        Me.btnTaltaNia.Name = "btnTaltaNia"
        Me.btnTaltaNia.Size = New System.Drawing.Size(151, 17)
        Me.btnTaltaNia.Text = "YouTube - SampleChannel"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(622, 464)
        Me.Controls.Add(Me.pbMain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UpTools)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aspect Ratio Calculator...by SampleAuthor"
        Me.TopMost = True
        Me.UpTools.ResumeLayout(False)
        Me.UpTools.PerformLayout()
        CType(Me.pbMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num2Custom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num1Custom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UpTools As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnOpenPicture As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnCalculate As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pbMain As System.Windows.Forms.PictureBox
    Friend WithEvents txtResolution As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtAspect As System.Windows.Forms.ToolStripTextBox
    Private WithEvents ofdPhoto As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Num1Custom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Num2Custom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumResult As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtAspectRatio As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TimerWait As System.Windows.Forms.Timer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnTaltaNia As System.Windows.Forms.ToolStripStatusLabel

End Class
