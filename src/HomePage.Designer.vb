<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomePage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomePage))
        Me.Notes0 = New System.Windows.Forms.TextBox()
        Me.Photo0 = New System.Windows.Forms.PictureBox()
        Me.Titel0 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.HomePanel = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Photo2 = New System.Windows.Forms.PictureBox()
        Me.Notes2 = New System.Windows.Forms.TextBox()
        Me.Titel2 = New System.Windows.Forms.TextBox()
        Me.OpenLink2 = New System.Windows.Forms.PictureBox()
        Me.ID2 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Photo5 = New System.Windows.Forms.PictureBox()
        Me.Notes5 = New System.Windows.Forms.TextBox()
        Me.Titel5 = New System.Windows.Forms.TextBox()
        Me.OpenLink5 = New System.Windows.Forms.PictureBox()
        Me.ID5 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Titel4 = New System.Windows.Forms.TextBox()
        Me.Notes4 = New System.Windows.Forms.TextBox()
        Me.Photo4 = New System.Windows.Forms.PictureBox()
        Me.OpenLink4 = New System.Windows.Forms.PictureBox()
        Me.ID4 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Titel3 = New System.Windows.Forms.TextBox()
        Me.Notes3 = New System.Windows.Forms.TextBox()
        Me.Photo3 = New System.Windows.Forms.PictureBox()
        Me.OpenLink3 = New System.Windows.Forms.PictureBox()
        Me.ID3 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Photo1 = New System.Windows.Forms.PictureBox()
        Me.Notes1 = New System.Windows.Forms.TextBox()
        Me.Titel1 = New System.Windows.Forms.TextBox()
        Me.OpenLink1 = New System.Windows.Forms.PictureBox()
        Me.ID1 = New System.Windows.Forms.TextBox()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.OpenLink0 = New System.Windows.Forms.PictureBox()
        Me.ID0 = New System.Windows.Forms.TextBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.مقالToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendNewFrm = New System.Windows.Forms.ToolStripMenuItem()
        Me.حولToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Abouttab = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBox0 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.LoadGate = New System.ComponentModel.BackgroundWorker()
        Me.GateList = New System.Windows.Forms.ListBox()
        Me.Load0 = New System.ComponentModel.BackgroundWorker()
        Me.Load1 = New System.ComponentModel.BackgroundWorker()
        Me.Load2 = New System.ComponentModel.BackgroundWorker()
        Me.Load3 = New System.ComponentModel.BackgroundWorker()
        Me.Load4 = New System.ComponentModel.BackgroundWorker()
        Me.Load5 = New System.ComponentModel.BackgroundWorker()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.GateCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.Photo0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HomePanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Photo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenLink2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.Photo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenLink5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.Photo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenLink4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Photo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenLink3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Photo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenLink1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        CType(Me.OpenLink0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Notes0
        '
        Me.Notes0.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Notes0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Notes0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Notes0.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes0.Location = New System.Drawing.Point(3, 273)
        Me.Notes0.Multiline = True
        Me.Notes0.Name = "Notes0"
        Me.Notes0.ReadOnly = True
        Me.Notes0.Size = New System.Drawing.Size(266, 45)
        Me.Notes0.TabIndex = 13
        Me.Notes0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Photo0
        '
        Me.Photo0.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Photo0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo0.Location = New System.Drawing.Point(3, 41)
        Me.Photo0.Name = "Photo0"
        Me.Photo0.Size = New System.Drawing.Size(266, 233)
        Me.Photo0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Photo0.TabIndex = 12
        Me.Photo0.TabStop = False
        '
        'Titel0
        '
        Me.Titel0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Titel0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Titel0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titel0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.Titel0.Location = New System.Drawing.Point(3, 3)
        Me.Titel0.Multiline = True
        Me.Titel0.Name = "Titel0"
        Me.Titel0.ReadOnly = True
        Me.Titel0.Size = New System.Drawing.Size(266, 41)
        Me.Titel0.TabIndex = 11
        Me.Titel0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Location = New System.Drawing.Point(458, 789)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 27)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "الصفحة السابقة"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button2.Location = New System.Drawing.Point(325, 789)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 27)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "الصفحة التالية"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'HomePanel
        '
        Me.HomePanel.Controls.Add(Me.Panel2)
        Me.HomePanel.Controls.Add(Me.Panel5)
        Me.HomePanel.Controls.Add(Me.Panel4)
        Me.HomePanel.Controls.Add(Me.Panel3)
        Me.HomePanel.Controls.Add(Me.Panel1)
        Me.HomePanel.Controls.Add(Me.Panel0)
        Me.HomePanel.Controls.Add(Me.ListBox5)
        Me.HomePanel.Controls.Add(Me.ListBox4)
        Me.HomePanel.Controls.Add(Me.ListBox3)
        Me.HomePanel.Controls.Add(Me.Button2)
        Me.HomePanel.Controls.Add(Me.Button1)
        Me.HomePanel.Location = New System.Drawing.Point(14, 192)
        Me.HomePanel.Name = "HomePanel"
        Me.HomePanel.Size = New System.Drawing.Size(859, 828)
        Me.HomePanel.TabIndex = 17
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Photo2)
        Me.Panel2.Controls.Add(Me.Notes2)
        Me.Panel2.Controls.Add(Me.Titel2)
        Me.Panel2.Controls.Add(Me.OpenLink2)
        Me.Panel2.Controls.Add(Me.ID2)
        Me.Panel2.Location = New System.Drawing.Point(6, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(272, 349)
        Me.Panel2.TabIndex = 72
        '
        'Photo2
        '
        Me.Photo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Photo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo2.Enabled = False
        Me.Photo2.Location = New System.Drawing.Point(3, 40)
        Me.Photo2.Name = "Photo2"
        Me.Photo2.Size = New System.Drawing.Size(266, 233)
        Me.Photo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Photo2.TabIndex = 18
        Me.Photo2.TabStop = False
        '
        'Notes2
        '
        Me.Notes2.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Notes2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Notes2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes2.ForeColor = System.Drawing.Color.Black
        Me.Notes2.Location = New System.Drawing.Point(3, 272)
        Me.Notes2.Multiline = True
        Me.Notes2.Name = "Notes2"
        Me.Notes2.ReadOnly = True
        Me.Notes2.Size = New System.Drawing.Size(266, 45)
        Me.Notes2.TabIndex = 19
        Me.Notes2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Titel2
        '
        Me.Titel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Titel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Titel2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Titel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.Titel2.Location = New System.Drawing.Point(3, 2)
        Me.Titel2.Multiline = True
        Me.Titel2.Name = "Titel2"
        Me.Titel2.ReadOnly = True
        Me.Titel2.Size = New System.Drawing.Size(266, 41)
        Me.Titel2.TabIndex = 17
        Me.Titel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpenLink2
        '
        Me.OpenLink2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenLink2.Image = CType(resources.GetObject("OpenLink2.Image"), System.Drawing.Image)
        Me.OpenLink2.Location = New System.Drawing.Point(3, 317)
        Me.OpenLink2.Name = "OpenLink2"
        Me.OpenLink2.Size = New System.Drawing.Size(28, 25)
        Me.OpenLink2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.OpenLink2.TabIndex = 33
        Me.OpenLink2.TabStop = False
        '
        'ID2
        '
        Me.ID2.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ID2.Location = New System.Drawing.Point(84, 323)
        Me.ID2.Name = "ID2"
        Me.ID2.Size = New System.Drawing.Size(31, 20)
        Me.ID2.TabIndex = 24
        Me.ID2.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Photo5)
        Me.Panel5.Controls.Add(Me.Notes5)
        Me.Panel5.Controls.Add(Me.Titel5)
        Me.Panel5.Controls.Add(Me.OpenLink5)
        Me.Panel5.Controls.Add(Me.ID5)
        Me.Panel5.Location = New System.Drawing.Point(6, 361)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(272, 349)
        Me.Panel5.TabIndex = 72
        '
        'Photo5
        '
        Me.Photo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Photo5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo5.Location = New System.Drawing.Point(3, 43)
        Me.Photo5.Name = "Photo5"
        Me.Photo5.Size = New System.Drawing.Size(266, 233)
        Me.Photo5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Photo5.TabIndex = 27
        Me.Photo5.TabStop = False
        '
        'Notes5
        '
        Me.Notes5.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Notes5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Notes5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes5.Location = New System.Drawing.Point(3, 275)
        Me.Notes5.Multiline = True
        Me.Notes5.Name = "Notes5"
        Me.Notes5.ReadOnly = True
        Me.Notes5.Size = New System.Drawing.Size(266, 45)
        Me.Notes5.TabIndex = 28
        Me.Notes5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Titel5
        '
        Me.Titel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Titel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Titel5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Titel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.Titel5.Location = New System.Drawing.Point(3, 3)
        Me.Titel5.Multiline = True
        Me.Titel5.Name = "Titel5"
        Me.Titel5.ReadOnly = True
        Me.Titel5.Size = New System.Drawing.Size(266, 41)
        Me.Titel5.TabIndex = 26
        Me.Titel5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpenLink5
        '
        Me.OpenLink5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenLink5.Image = CType(resources.GetObject("OpenLink5.Image"), System.Drawing.Image)
        Me.OpenLink5.Location = New System.Drawing.Point(3, 321)
        Me.OpenLink5.Name = "OpenLink5"
        Me.OpenLink5.Size = New System.Drawing.Size(28, 25)
        Me.OpenLink5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.OpenLink5.TabIndex = 36
        Me.OpenLink5.TabStop = False
        '
        'ID5
        '
        Me.ID5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ID5.Location = New System.Drawing.Point(37, 321)
        Me.ID5.Name = "ID5"
        Me.ID5.Size = New System.Drawing.Size(31, 20)
        Me.ID5.TabIndex = 27
        Me.ID5.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Titel4)
        Me.Panel4.Controls.Add(Me.Notes4)
        Me.Panel4.Controls.Add(Me.Photo4)
        Me.Panel4.Controls.Add(Me.OpenLink4)
        Me.Panel4.Controls.Add(Me.ID4)
        Me.Panel4.Location = New System.Drawing.Point(292, 361)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(272, 349)
        Me.Panel4.TabIndex = 72
        '
        'Titel4
        '
        Me.Titel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Titel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Titel4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Titel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.Titel4.Location = New System.Drawing.Point(3, 3)
        Me.Titel4.Multiline = True
        Me.Titel4.Name = "Titel4"
        Me.Titel4.ReadOnly = True
        Me.Titel4.Size = New System.Drawing.Size(266, 41)
        Me.Titel4.TabIndex = 23
        Me.Titel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Notes4
        '
        Me.Notes4.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Notes4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Notes4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes4.Location = New System.Drawing.Point(3, 275)
        Me.Notes4.Multiline = True
        Me.Notes4.Name = "Notes4"
        Me.Notes4.ReadOnly = True
        Me.Notes4.Size = New System.Drawing.Size(266, 45)
        Me.Notes4.TabIndex = 25
        Me.Notes4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Photo4
        '
        Me.Photo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Photo4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo4.Location = New System.Drawing.Point(3, 43)
        Me.Photo4.Name = "Photo4"
        Me.Photo4.Size = New System.Drawing.Size(266, 233)
        Me.Photo4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Photo4.TabIndex = 24
        Me.Photo4.TabStop = False
        '
        'OpenLink4
        '
        Me.OpenLink4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenLink4.Image = CType(resources.GetObject("OpenLink4.Image"), System.Drawing.Image)
        Me.OpenLink4.Location = New System.Drawing.Point(3, 321)
        Me.OpenLink4.Name = "OpenLink4"
        Me.OpenLink4.Size = New System.Drawing.Size(28, 25)
        Me.OpenLink4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.OpenLink4.TabIndex = 35
        Me.OpenLink4.TabStop = False
        '
        'ID4
        '
        Me.ID4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ID4.Location = New System.Drawing.Point(36, 326)
        Me.ID4.Name = "ID4"
        Me.ID4.Size = New System.Drawing.Size(31, 20)
        Me.ID4.TabIndex = 26
        Me.ID4.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Titel3)
        Me.Panel3.Controls.Add(Me.Notes3)
        Me.Panel3.Controls.Add(Me.Photo3)
        Me.Panel3.Controls.Add(Me.OpenLink3)
        Me.Panel3.Controls.Add(Me.ID3)
        Me.Panel3.Location = New System.Drawing.Point(577, 361)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(272, 349)
        Me.Panel3.TabIndex = 72
        '
        'Titel3
        '
        Me.Titel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Titel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Titel3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Titel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.Titel3.Location = New System.Drawing.Point(3, 3)
        Me.Titel3.Multiline = True
        Me.Titel3.Name = "Titel3"
        Me.Titel3.ReadOnly = True
        Me.Titel3.Size = New System.Drawing.Size(266, 41)
        Me.Titel3.TabIndex = 20
        Me.Titel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Notes3
        '
        Me.Notes3.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Notes3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Notes3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes3.Location = New System.Drawing.Point(3, 275)
        Me.Notes3.Multiline = True
        Me.Notes3.Name = "Notes3"
        Me.Notes3.ReadOnly = True
        Me.Notes3.Size = New System.Drawing.Size(266, 45)
        Me.Notes3.TabIndex = 22
        Me.Notes3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Photo3
        '
        Me.Photo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Photo3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo3.Location = New System.Drawing.Point(3, 43)
        Me.Photo3.Name = "Photo3"
        Me.Photo3.Size = New System.Drawing.Size(266, 233)
        Me.Photo3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Photo3.TabIndex = 21
        Me.Photo3.TabStop = False
        '
        'OpenLink3
        '
        Me.OpenLink3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenLink3.Image = CType(resources.GetObject("OpenLink3.Image"), System.Drawing.Image)
        Me.OpenLink3.Location = New System.Drawing.Point(3, 321)
        Me.OpenLink3.Name = "OpenLink3"
        Me.OpenLink3.Size = New System.Drawing.Size(28, 25)
        Me.OpenLink3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.OpenLink3.TabIndex = 34
        Me.OpenLink3.TabStop = False
        '
        'ID3
        '
        Me.ID3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ID3.Location = New System.Drawing.Point(37, 326)
        Me.ID3.Name = "ID3"
        Me.ID3.Size = New System.Drawing.Size(31, 20)
        Me.ID3.TabIndex = 25
        Me.ID3.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Photo1)
        Me.Panel1.Controls.Add(Me.Notes1)
        Me.Panel1.Controls.Add(Me.Titel1)
        Me.Panel1.Controls.Add(Me.OpenLink1)
        Me.Panel1.Controls.Add(Me.ID1)
        Me.Panel1.Location = New System.Drawing.Point(292, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(272, 349)
        Me.Panel1.TabIndex = 71
        '
        'Photo1
        '
        Me.Photo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Photo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo1.Location = New System.Drawing.Point(3, 41)
        Me.Photo1.Name = "Photo1"
        Me.Photo1.Size = New System.Drawing.Size(266, 233)
        Me.Photo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Photo1.TabIndex = 15
        Me.Photo1.TabStop = False
        '
        'Notes1
        '
        Me.Notes1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Notes1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Notes1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes1.Location = New System.Drawing.Point(3, 273)
        Me.Notes1.Multiline = True
        Me.Notes1.Name = "Notes1"
        Me.Notes1.ReadOnly = True
        Me.Notes1.Size = New System.Drawing.Size(266, 45)
        Me.Notes1.TabIndex = 16
        Me.Notes1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Titel1
        '
        Me.Titel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Titel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Titel1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Titel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.Titel1.Location = New System.Drawing.Point(3, 2)
        Me.Titel1.Multiline = True
        Me.Titel1.Name = "Titel1"
        Me.Titel1.ReadOnly = True
        Me.Titel1.Size = New System.Drawing.Size(266, 41)
        Me.Titel1.TabIndex = 14
        Me.Titel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpenLink1
        '
        Me.OpenLink1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenLink1.Image = CType(resources.GetObject("OpenLink1.Image"), System.Drawing.Image)
        Me.OpenLink1.Location = New System.Drawing.Point(3, 318)
        Me.OpenLink1.Name = "OpenLink1"
        Me.OpenLink1.Size = New System.Drawing.Size(28, 25)
        Me.OpenLink1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.OpenLink1.TabIndex = 32
        Me.OpenLink1.TabStop = False
        '
        'ID1
        '
        Me.ID1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ID1.Location = New System.Drawing.Point(49, 324)
        Me.ID1.Name = "ID1"
        Me.ID1.Size = New System.Drawing.Size(31, 20)
        Me.ID1.TabIndex = 23
        Me.ID1.Visible = False
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.Titel0)
        Me.Panel0.Controls.Add(Me.Notes0)
        Me.Panel0.Controls.Add(Me.Photo0)
        Me.Panel0.Controls.Add(Me.OpenLink0)
        Me.Panel0.Controls.Add(Me.ID0)
        Me.Panel0.Location = New System.Drawing.Point(576, 6)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(272, 349)
        Me.Panel0.TabIndex = 70
        '
        'OpenLink0
        '
        Me.OpenLink0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenLink0.Image = CType(resources.GetObject("OpenLink0.Image"), System.Drawing.Image)
        Me.OpenLink0.Location = New System.Drawing.Point(3, 318)
        Me.OpenLink0.Name = "OpenLink0"
        Me.OpenLink0.Size = New System.Drawing.Size(28, 25)
        Me.OpenLink0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.OpenLink0.TabIndex = 31
        Me.OpenLink0.TabStop = False
        '
        'ID0
        '
        Me.ID0.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ID0.Location = New System.Drawing.Point(38, 323)
        Me.ID0.Name = "ID0"
        Me.ID0.Size = New System.Drawing.Size(31, 20)
        Me.ID0.TabIndex = 22
        Me.ID0.Visible = False
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(63, 719)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(109, 17)
        Me.ListBox5.TabIndex = 30
        Me.ListBox5.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(215, 716)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(88, 17)
        Me.ListBox4.TabIndex = 29
        Me.ListBox4.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(806, 707)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(58, 17)
        Me.ListBox3.TabIndex = 22
        Me.ListBox3.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.مقالToolStripMenuItem, Me.حولToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuStrip1.Size = New System.Drawing.Size(969, 24)
        Me.MenuStrip1.TabIndex = 18
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'مقالToolStripMenuItem
        '
        Me.مقالToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SendNewFrm})
        Me.مقالToolStripMenuItem.Name = "مقالToolStripMenuItem"
        Me.مقالToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.مقالToolStripMenuItem.Text = "مقال"
        '
        'SendNewFrm
        '
        Me.SendNewFrm.Image = CType(resources.GetObject("SendNewFrm.Image"), System.Drawing.Image)
        Me.SendNewFrm.Name = "SendNewFrm"
        Me.SendNewFrm.Size = New System.Drawing.Size(152, 22)
        Me.SendNewFrm.Text = "انشاء مقال جديد"
        '
        'حولToolStripMenuItem
        '
        Me.حولToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Abouttab})
        Me.حولToolStripMenuItem.Name = "حولToolStripMenuItem"
        Me.حولToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.حولToolStripMenuItem.Text = "تعليمات"
        '
        'Abouttab
        '
        Me.Abouttab.Image = CType(resources.GetObject("Abouttab.Image"), System.Drawing.Image)
        Me.Abouttab.Name = "Abouttab"
        Me.Abouttab.Size = New System.Drawing.Size(134, 22)
        Me.Abouttab.Text = "حول البرنامج"
        '
        'ListBox0
        '
        Me.ListBox0.FormattingEnabled = True
        Me.ListBox0.Location = New System.Drawing.Point(898, 248)
        Me.ListBox0.Name = "ListBox0"
        Me.ListBox0.Size = New System.Drawing.Size(62, 17)
        Me.ListBox0.TabIndex = 19
        Me.ListBox0.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(898, 225)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(62, 17)
        Me.ListBox1.TabIndex = 20
        Me.ListBox1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(898, 198)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(62, 17)
        Me.ListBox2.TabIndex = 21
        Me.ListBox2.Visible = False
        '
        'LoadGate
        '
        '
        'GateList
        '
        Me.GateList.FormattingEnabled = True
        Me.GateList.Location = New System.Drawing.Point(898, 271)
        Me.GateList.Name = "GateList"
        Me.GateList.Size = New System.Drawing.Size(62, 17)
        Me.GateList.TabIndex = 25
        Me.GateList.Visible = False
        '
        'Load0
        '
        '
        'Load1
        '
        '
        'Load2
        '
        '
        'Load3
        '
        '
        'Load4
        '
        '
        'Load5
        '
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImage = CType(resources.GetObject("StatusStrip1.BackgroundImage"), System.Drawing.Image)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GateCount, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 1020)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(969, 22)
        Me.StatusStrip1.TabIndex = 28
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'GateCount
        '
        Me.GateCount.BackColor = System.Drawing.Color.Transparent
        Me.GateCount.Name = "GateCount"
        Me.GateCount.Size = New System.Drawing.Size(10, 17)
        Me.GateCount.Text = " "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(85, 17)
        Me.ToolStripStatusLabel2.Text = "اجمالى المقالات"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Bodoni MT", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(729, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(197, 41)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "MY ACCESS"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(769, 83)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(130, 13)
        Me.LinkLabel1.TabIndex = 70
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "WWW.PORTAL.EXAMPLE"
        '
        'HomePage
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(986, 749)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GateList)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox0)
        Me.Controls.Add(Me.HomePanel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "HomePage"
        Me.Text = "ماى اكسس"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Photo0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HomePanel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Photo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenLink2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.Photo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenLink5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.Photo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenLink4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Photo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenLink3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Photo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenLink1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel0.ResumeLayout(False)
        Me.Panel0.PerformLayout()
        CType(Me.OpenLink0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Notes0 As System.Windows.Forms.TextBox
    Friend WithEvents Photo0 As System.Windows.Forms.PictureBox
    Friend WithEvents Titel0 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents HomePanel As System.Windows.Forms.Panel
    Friend WithEvents Photo2 As System.Windows.Forms.PictureBox
    Friend WithEvents Titel2 As System.Windows.Forms.TextBox
    Friend WithEvents Notes2 As System.Windows.Forms.TextBox
    Friend WithEvents Photo1 As System.Windows.Forms.PictureBox
    Friend WithEvents Titel1 As System.Windows.Forms.TextBox
    Friend WithEvents Notes1 As System.Windows.Forms.TextBox
    Friend WithEvents Photo5 As System.Windows.Forms.PictureBox
    Friend WithEvents Titel5 As System.Windows.Forms.TextBox
    Friend WithEvents Notes5 As System.Windows.Forms.TextBox
    Friend WithEvents Photo4 As System.Windows.Forms.PictureBox
    Friend WithEvents Titel4 As System.Windows.Forms.TextBox
    Friend WithEvents Notes4 As System.Windows.Forms.TextBox
    Friend WithEvents Photo3 As System.Windows.Forms.PictureBox
    Friend WithEvents Titel3 As System.Windows.Forms.TextBox
    Friend WithEvents Notes3 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents مقالToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendNewFrm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents حولToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox0 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ID5 As System.Windows.Forms.TextBox
    Friend WithEvents ID4 As System.Windows.Forms.TextBox
    Friend WithEvents ID3 As System.Windows.Forms.TextBox
    Friend WithEvents ID2 As System.Windows.Forms.TextBox
    Friend WithEvents ID1 As System.Windows.Forms.TextBox
    Friend WithEvents ID0 As System.Windows.Forms.TextBox
    Friend WithEvents OpenLink0 As System.Windows.Forms.PictureBox
    Friend WithEvents LoadGate As System.ComponentModel.BackgroundWorker
    Friend WithEvents GateList As System.Windows.Forms.ListBox
    Friend WithEvents Load0 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Abouttab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Load1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Load2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Load3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Load4 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Load5 As System.ComponentModel.BackgroundWorker
    Friend WithEvents OpenLink5 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenLink4 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenLink3 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenLink2 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenLink1 As System.Windows.Forms.PictureBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GateCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
