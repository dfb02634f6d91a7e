Partial Class frmAbout
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents lblName As System.Windows.Forms.Label
  Friend WithEvents lblVersion As System.Windows.Forms.Label
  Friend WithEvents lblCopyright As System.Windows.Forms.Label
  Friend WithEvents butOK As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
  Friend WithEvents lblOSver As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
    Me.lblName = New System.Windows.Forms.Label
    Me.lblVersion = New System.Windows.Forms.Label
    Me.lblCopyright = New System.Windows.Forms.Label
    Me.butOK = New System.Windows.Forms.Button
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
    Me.Label4 = New System.Windows.Forms.Label
    Me.lblOSver = New System.Windows.Forms.Label
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'lblName
    '
    Me.lblName.AccessibleDescription = "TaskVision"
    Me.lblName.AccessibleName = "Name"
    Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblName.ForeColor = System.Drawing.Color.White
    Me.lblName.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.lblName.Location = New System.Drawing.Point(64, 16)
    Me.lblName.Name = "lblName"
    Me.lblName.Size = New System.Drawing.Size(288, 32)
    Me.lblName.TabIndex = 8
    Me.lblName.Text = "Product Name"
    '
    'lblVersion
    '
    Me.lblVersion.AccessibleDescription = "1.0.0.0"
    Me.lblVersion.AccessibleName = "Version"
    Me.lblVersion.ForeColor = System.Drawing.Color.White
    Me.lblVersion.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.lblVersion.Location = New System.Drawing.Point(69, 48)
    Me.lblVersion.Name = "lblVersion"
    Me.lblVersion.Size = New System.Drawing.Size(283, 19)
    Me.lblVersion.TabIndex = 10
    Me.lblVersion.Text = "< version >"
    '
    'lblCopyright
    '
    Me.lblCopyright.AccessibleDescription = "Copyright 2002 Microsoft Corp."
    Me.lblCopyright.AccessibleName = "Copyright"
    Me.lblCopyright.ForeColor = System.Drawing.Color.White
    Me.lblCopyright.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.lblCopyright.Location = New System.Drawing.Point(12, 216)
    Me.lblCopyright.Name = "lblCopyright"
    Me.lblCopyright.Size = New System.Drawing.Size(236, 22)
    Me.lblCopyright.TabIndex = 11
    Me.lblCopyright.Text = "< copyright >"
    '
    'butOK
    '
    Me.butOK.AccessibleDescription = "OK"
    Me.butOK.AccessibleName = "OK"
    Me.butOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.butOK.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.butOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.butOK.Location = New System.Drawing.Point(395, 233)
    Me.butOK.Name = "butOK"
    Me.butOK.Size = New System.Drawing.Size(88, 23)
    Me.butOK.TabIndex = 12
    Me.butOK.Text = "OK"
    '
    'Label1
    '
    Me.Label1.ForeColor = System.Drawing.Color.White
    Me.Label1.Location = New System.Drawing.Point(13, 78)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(470, 90)
    Me.Label1.TabIndex = 13
    Me.Label1.Text = "<Description - 1>"
    '
    'Label2
    '
    Me.Label2.ForeColor = System.Drawing.Color.White
    Me.Label2.Location = New System.Drawing.Point(12, 187)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(471, 21)
    Me.Label2.TabIndex = 14
    Me.Label2.Text = "<Description - 2>"
    Me.Label2.Visible = False
    '
    'LinkLabel1
    '
    Me.LinkLabel1.LinkColor = System.Drawing.Color.Blue
    Me.LinkLabel1.Location = New System.Drawing.Point(118, 238)
    Me.LinkLabel1.Name = "LinkLabel1"
    Me.LinkLabel1.Size = New System.Drawing.Size(271, 16)
    Me.LinkLabel1.TabIndex = 16
    Me.LinkLabel1.TabStop = True
    Me.LinkLabel1.Text = "http://www.screentool.example"
    '
    'Label4
    '
    Me.Label4.ForeColor = System.Drawing.Color.White
    Me.Label4.Location = New System.Drawing.Point(12, 238)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(100, 15)
    Me.Label4.TabIndex = 17
    Me.Label4.Text = "Visit our website:"
    '
    'lblOSver
    '
    Me.lblOSver.ForeColor = System.Drawing.Color.LightGray
    Me.lblOSver.Location = New System.Drawing.Point(264, -3)
    Me.lblOSver.Name = "lblOSver"
    Me.lblOSver.Size = New System.Drawing.Size(232, 19)
    Me.lblOSver.TabIndex = 18
    Me.lblOSver.Text = "<OS version>"
    Me.lblOSver.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'PictureBox1
    '
    Me.PictureBox1.AccessibleDescription = "TaskVision Logo"
    Me.PictureBox1.AccessibleName = "Application Logo"
    Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.PictureBox1.Location = New System.Drawing.Point(24, 16)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(34, 32)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox1.TabIndex = 7
    Me.PictureBox1.TabStop = False
    '
    'frmAbout
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(495, 262)
    Me.Controls.Add(Me.lblOSver)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.LinkLabel1)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.butOK)
    Me.Controls.Add(Me.lblCopyright)
    Me.Controls.Add(Me.lblName)
    Me.Controls.Add(Me.lblVersion)
    Me.Controls.Add(Me.PictureBox1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmAbout"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "About"
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

End Class
