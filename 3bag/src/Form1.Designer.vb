Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VisualStyleFilter1 As Skybound.VisualStyles.VisualStyleFilter
    Friend WithEvents WebBrowser1 As AxSHDocVw.AxWebBrowser
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents shaiklist As System.Windows.Forms.ComboBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents banner As AxSHDocVw.AxWebBrowser
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents googlepage As AxSHDocVw.AxWebBrowser
    Friend WithEvents recordlist As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents recordtypelist As System.Windows.Forms.ComboBox
    Friend WithEvents tmrScroll As System.Windows.Forms.Timer
    Friend WithEvents picHolder As System.Windows.Forms.Panel
    Friend WithEvents languagelist As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents uploaderButton As System.Windows.Forms.Button
    Friend WithEvents ClassicButton As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents AxRealAudio1 As AxRealAudioObjects.AxRealAudio

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.googlepage = New AxSHDocVw.AxWebBrowser
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.uploaderButton = New System.Windows.Forms.Button
        Me.ClassicButton = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.recordlist = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.shaiklist = New System.Windows.Forms.ComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.recordtypelist = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.languagelist = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.picHolder = New System.Windows.Forms.Panel
        Me.WebBrowser1 = New AxSHDocVw.AxWebBrowser
        Me.VisualStyleFilter1 = New Skybound.VisualStyles.VisualStyleFilter
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.AxRealAudio1 = New AxRealAudioObjects.AxRealAudio
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.banner = New AxSHDocVw.AxWebBrowser
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrScroll = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.googlepage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.WebBrowser1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.AxRealAudio1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.banner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.googlepage)
        Me.GroupBox5.Dock = CType(resources.GetObject("GroupBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox5.Enabled = CType(resources.GetObject("GroupBox5.Enabled"), Boolean)
        Me.GroupBox5.Font = CType(resources.GetObject("GroupBox5.Font"), System.Drawing.Font)
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.ImeMode = CType(resources.GetObject("GroupBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox5.Location = CType(resources.GetObject("GroupBox5.Location"), System.Drawing.Point)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = CType(resources.GetObject("GroupBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox5.Size = CType(resources.GetObject("GroupBox5.Size"), System.Drawing.Size)
        Me.GroupBox5.TabIndex = CType(resources.GetObject("GroupBox5.TabIndex"), Integer)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = resources.GetString("GroupBox5.Text")
        Me.GroupBox5.Visible = CType(resources.GetObject("GroupBox5.Visible"), Boolean)
        '
        'googlepage
        '
        Me.googlepage.AccessibleDescription = resources.GetString("googlepage.AccessibleDescription")
        Me.googlepage.AccessibleName = resources.GetString("googlepage.AccessibleName")
        Me.googlepage.Anchor = CType(resources.GetObject("googlepage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.googlepage.BackgroundImage = CType(resources.GetObject("googlepage.BackgroundImage"), System.Drawing.Image)
        Me.googlepage.ContainingControl = Me
        Me.googlepage.Dock = CType(resources.GetObject("googlepage.Dock"), System.Windows.Forms.DockStyle)
        Me.googlepage.Enabled = CType(resources.GetObject("googlepage.Enabled"), Boolean)
        Me.googlepage.Font = CType(resources.GetObject("googlepage.Font"), System.Drawing.Font)
        Me.googlepage.ImeMode = CType(resources.GetObject("googlepage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.googlepage.Location = CType(resources.GetObject("googlepage.Location"), System.Drawing.Point)
        Me.googlepage.OcxState = CType(resources.GetObject("googlepage.OcxState"), System.Windows.Forms.AxHost.State)
        Me.googlepage.RightToLeft = CType(resources.GetObject("googlepage.RightToLeft"), Boolean)
        Me.googlepage.Size = CType(resources.GetObject("googlepage.Size"), System.Drawing.Size)
        Me.googlepage.TabIndex = CType(resources.GetObject("googlepage.TabIndex"), Integer)
        Me.googlepage.Text = resources.GetString("googlepage.Text")
        Me.googlepage.Visible = CType(resources.GetObject("googlepage.Visible"), Boolean)
        '
        'GroupBox7
        '
        Me.GroupBox7.AccessibleDescription = resources.GetString("GroupBox7.AccessibleDescription")
        Me.GroupBox7.AccessibleName = resources.GetString("GroupBox7.AccessibleName")
        Me.GroupBox7.Anchor = CType(resources.GetObject("GroupBox7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.BackgroundImage = CType(resources.GetObject("GroupBox7.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox7.Controls.Add(Me.Panel6)
        Me.GroupBox7.Dock = CType(resources.GetObject("GroupBox7.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox7.Enabled = CType(resources.GetObject("GroupBox7.Enabled"), Boolean)
        Me.GroupBox7.Font = CType(resources.GetObject("GroupBox7.Font"), System.Drawing.Font)
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.ImeMode = CType(resources.GetObject("GroupBox7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox7.Location = CType(resources.GetObject("GroupBox7.Location"), System.Drawing.Point)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = CType(resources.GetObject("GroupBox7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox7.Size = CType(resources.GetObject("GroupBox7.Size"), System.Drawing.Size)
        Me.GroupBox7.TabIndex = CType(resources.GetObject("GroupBox7.TabIndex"), Integer)
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = resources.GetString("GroupBox7.Text")
        Me.GroupBox7.Visible = CType(resources.GetObject("GroupBox7.Visible"), Boolean)
        '
        'Panel6
        '
        Me.Panel6.AccessibleDescription = resources.GetString("Panel6.AccessibleDescription")
        Me.Panel6.AccessibleName = resources.GetString("Panel6.AccessibleName")
        Me.Panel6.Anchor = CType(resources.GetObject("Panel6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel6.AutoScroll = CType(resources.GetObject("Panel6.AutoScroll"), Boolean)
        Me.Panel6.AutoScrollMargin = CType(resources.GetObject("Panel6.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel6.AutoScrollMinSize = CType(resources.GetObject("Panel6.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Controls.Add(Me.uploaderButton)
        Me.Panel6.Controls.Add(Me.ClassicButton)
        Me.Panel6.Dock = CType(resources.GetObject("Panel6.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel6.Enabled = CType(resources.GetObject("Panel6.Enabled"), Boolean)
        Me.Panel6.Font = CType(resources.GetObject("Panel6.Font"), System.Drawing.Font)
        Me.Panel6.ForeColor = System.Drawing.Color.Green
        Me.Panel6.ImeMode = CType(resources.GetObject("Panel6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel6.Location = CType(resources.GetObject("Panel6.Location"), System.Drawing.Point)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.RightToLeft = CType(resources.GetObject("Panel6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel6.Size = CType(resources.GetObject("Panel6.Size"), System.Drawing.Size)
        Me.Panel6.TabIndex = CType(resources.GetObject("Panel6.TabIndex"), Integer)
        Me.Panel6.Text = resources.GetString("Panel6.Text")
        Me.Panel6.Visible = CType(resources.GetObject("Panel6.Visible"), Boolean)
        '
        'uploaderButton
        '
        Me.uploaderButton.AccessibleDescription = resources.GetString("uploaderButton.AccessibleDescription")
        Me.uploaderButton.AccessibleName = resources.GetString("uploaderButton.AccessibleName")
        Me.uploaderButton.Anchor = CType(resources.GetObject("uploaderButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uploaderButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.uploaderButton.BackgroundImage = CType(resources.GetObject("uploaderButton.BackgroundImage"), System.Drawing.Image)
        Me.uploaderButton.Dock = CType(resources.GetObject("uploaderButton.Dock"), System.Windows.Forms.DockStyle)
        Me.uploaderButton.Enabled = CType(resources.GetObject("uploaderButton.Enabled"), Boolean)
        Me.uploaderButton.FlatStyle = CType(resources.GetObject("uploaderButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.uploaderButton.Font = CType(resources.GetObject("uploaderButton.Font"), System.Drawing.Font)
        Me.uploaderButton.Image = CType(resources.GetObject("uploaderButton.Image"), System.Drawing.Image)
        Me.uploaderButton.ImageAlign = CType(resources.GetObject("uploaderButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.uploaderButton.ImageIndex = CType(resources.GetObject("uploaderButton.ImageIndex"), Integer)
        Me.uploaderButton.ImeMode = CType(resources.GetObject("uploaderButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uploaderButton.Location = CType(resources.GetObject("uploaderButton.Location"), System.Drawing.Point)
        Me.uploaderButton.Name = "uploaderButton"
        Me.uploaderButton.RightToLeft = CType(resources.GetObject("uploaderButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uploaderButton.Size = CType(resources.GetObject("uploaderButton.Size"), System.Drawing.Size)
        Me.uploaderButton.TabIndex = CType(resources.GetObject("uploaderButton.TabIndex"), Integer)
        Me.uploaderButton.Text = resources.GetString("uploaderButton.Text")
        Me.uploaderButton.TextAlign = CType(resources.GetObject("uploaderButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.uploaderButton.Visible = CType(resources.GetObject("uploaderButton.Visible"), Boolean)
        '
        'ClassicButton
        '
        Me.ClassicButton.AccessibleDescription = resources.GetString("ClassicButton.AccessibleDescription")
        Me.ClassicButton.AccessibleName = resources.GetString("ClassicButton.AccessibleName")
        Me.ClassicButton.Anchor = CType(resources.GetObject("ClassicButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ClassicButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.ClassicButton.BackgroundImage = CType(resources.GetObject("ClassicButton.BackgroundImage"), System.Drawing.Image)
        Me.ClassicButton.Dock = CType(resources.GetObject("ClassicButton.Dock"), System.Windows.Forms.DockStyle)
        Me.ClassicButton.Enabled = CType(resources.GetObject("ClassicButton.Enabled"), Boolean)
        Me.ClassicButton.FlatStyle = CType(resources.GetObject("ClassicButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ClassicButton.Font = CType(resources.GetObject("ClassicButton.Font"), System.Drawing.Font)
        Me.ClassicButton.Image = CType(resources.GetObject("ClassicButton.Image"), System.Drawing.Image)
        Me.ClassicButton.ImageAlign = CType(resources.GetObject("ClassicButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ClassicButton.ImageIndex = CType(resources.GetObject("ClassicButton.ImageIndex"), Integer)
        Me.ClassicButton.ImeMode = CType(resources.GetObject("ClassicButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ClassicButton.Location = CType(resources.GetObject("ClassicButton.Location"), System.Drawing.Point)
        Me.ClassicButton.Name = "ClassicButton"
        Me.ClassicButton.RightToLeft = CType(resources.GetObject("ClassicButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ClassicButton.Size = CType(resources.GetObject("ClassicButton.Size"), System.Drawing.Size)
        Me.ClassicButton.TabIndex = CType(resources.GetObject("ClassicButton.TabIndex"), Integer)
        Me.ClassicButton.Text = resources.GetString("ClassicButton.Text")
        Me.ClassicButton.TextAlign = CType(resources.GetObject("ClassicButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.ClassicButton.Visible = CType(resources.GetObject("ClassicButton.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.Panel5)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'Panel5
        '
        Me.Panel5.AccessibleDescription = resources.GetString("Panel5.AccessibleDescription")
        Me.Panel5.AccessibleName = resources.GetString("Panel5.AccessibleName")
        Me.Panel5.Anchor = CType(resources.GetObject("Panel5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel5.AutoScroll = CType(resources.GetObject("Panel5.AutoScroll"), Boolean)
        Me.Panel5.AutoScrollMargin = CType(resources.GetObject("Panel5.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel5.AutoScrollMinSize = CType(resources.GetObject("Panel5.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Controls.Add(Me.recordlist)
        Me.Panel5.Dock = CType(resources.GetObject("Panel5.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel5.Enabled = CType(resources.GetObject("Panel5.Enabled"), Boolean)
        Me.Panel5.Font = CType(resources.GetObject("Panel5.Font"), System.Drawing.Font)
        Me.Panel5.ImeMode = CType(resources.GetObject("Panel5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel5.Location = CType(resources.GetObject("Panel5.Location"), System.Drawing.Point)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.RightToLeft = CType(resources.GetObject("Panel5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel5.Size = CType(resources.GetObject("Panel5.Size"), System.Drawing.Size)
        Me.Panel5.TabIndex = CType(resources.GetObject("Panel5.TabIndex"), Integer)
        Me.Panel5.Text = resources.GetString("Panel5.Text")
        Me.Panel5.Visible = CType(resources.GetObject("Panel5.Visible"), Boolean)
        '
        'recordlist
        '
        Me.recordlist.AccessibleDescription = resources.GetString("recordlist.AccessibleDescription")
        Me.recordlist.AccessibleName = resources.GetString("recordlist.AccessibleName")
        Me.recordlist.Anchor = CType(resources.GetObject("recordlist.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.recordlist.BackgroundImage = CType(resources.GetObject("recordlist.BackgroundImage"), System.Drawing.Image)
        Me.recordlist.Dock = CType(resources.GetObject("recordlist.Dock"), System.Windows.Forms.DockStyle)
        Me.recordlist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recordlist.Enabled = CType(resources.GetObject("recordlist.Enabled"), Boolean)
        Me.recordlist.Font = CType(resources.GetObject("recordlist.Font"), System.Drawing.Font)
        Me.recordlist.ImeMode = CType(resources.GetObject("recordlist.ImeMode"), System.Windows.Forms.ImeMode)
        Me.recordlist.IntegralHeight = CType(resources.GetObject("recordlist.IntegralHeight"), Boolean)
        Me.recordlist.ItemHeight = CType(resources.GetObject("recordlist.ItemHeight"), Integer)
        Me.recordlist.Location = CType(resources.GetObject("recordlist.Location"), System.Drawing.Point)
        Me.recordlist.MaxDropDownItems = CType(resources.GetObject("recordlist.MaxDropDownItems"), Integer)
        Me.recordlist.MaxLength = CType(resources.GetObject("recordlist.MaxLength"), Integer)
        Me.recordlist.Name = "recordlist"
        Me.recordlist.RightToLeft = CType(resources.GetObject("recordlist.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.recordlist.Size = CType(resources.GetObject("recordlist.Size"), System.Drawing.Size)
        Me.recordlist.TabIndex = CType(resources.GetObject("recordlist.TabIndex"), Integer)
        Me.recordlist.Text = resources.GetString("recordlist.Text")
        Me.recordlist.Visible = CType(resources.GetObject("recordlist.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'Panel4
        '
        Me.Panel4.AccessibleDescription = resources.GetString("Panel4.AccessibleDescription")
        Me.Panel4.AccessibleName = resources.GetString("Panel4.AccessibleName")
        Me.Panel4.Anchor = CType(resources.GetObject("Panel4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel4.AutoScroll = CType(resources.GetObject("Panel4.AutoScroll"), Boolean)
        Me.Panel4.AutoScrollMargin = CType(resources.GetObject("Panel4.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel4.AutoScrollMinSize = CType(resources.GetObject("Panel4.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.shaiklist)
        Me.Panel4.Dock = CType(resources.GetObject("Panel4.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel4.Enabled = CType(resources.GetObject("Panel4.Enabled"), Boolean)
        Me.Panel4.Font = CType(resources.GetObject("Panel4.Font"), System.Drawing.Font)
        Me.Panel4.ImeMode = CType(resources.GetObject("Panel4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel4.Location = CType(resources.GetObject("Panel4.Location"), System.Drawing.Point)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.RightToLeft = CType(resources.GetObject("Panel4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel4.Size = CType(resources.GetObject("Panel4.Size"), System.Drawing.Size)
        Me.Panel4.TabIndex = CType(resources.GetObject("Panel4.TabIndex"), Integer)
        Me.Panel4.Text = resources.GetString("Panel4.Text")
        Me.Panel4.Visible = CType(resources.GetObject("Panel4.Visible"), Boolean)
        '
        'shaiklist
        '
        Me.shaiklist.AccessibleDescription = resources.GetString("shaiklist.AccessibleDescription")
        Me.shaiklist.AccessibleName = resources.GetString("shaiklist.AccessibleName")
        Me.shaiklist.Anchor = CType(resources.GetObject("shaiklist.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.shaiklist.BackgroundImage = CType(resources.GetObject("shaiklist.BackgroundImage"), System.Drawing.Image)
        Me.shaiklist.Dock = CType(resources.GetObject("shaiklist.Dock"), System.Windows.Forms.DockStyle)
        Me.shaiklist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.shaiklist.Enabled = CType(resources.GetObject("shaiklist.Enabled"), Boolean)
        Me.shaiklist.Font = CType(resources.GetObject("shaiklist.Font"), System.Drawing.Font)
        Me.shaiklist.ImeMode = CType(resources.GetObject("shaiklist.ImeMode"), System.Windows.Forms.ImeMode)
        Me.shaiklist.IntegralHeight = CType(resources.GetObject("shaiklist.IntegralHeight"), Boolean)
        Me.shaiklist.ItemHeight = CType(resources.GetObject("shaiklist.ItemHeight"), Integer)
        Me.shaiklist.Location = CType(resources.GetObject("shaiklist.Location"), System.Drawing.Point)
        Me.shaiklist.MaxDropDownItems = CType(resources.GetObject("shaiklist.MaxDropDownItems"), Integer)
        Me.shaiklist.MaxLength = CType(resources.GetObject("shaiklist.MaxLength"), Integer)
        Me.shaiklist.Name = "shaiklist"
        Me.shaiklist.RightToLeft = CType(resources.GetObject("shaiklist.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.shaiklist.Size = CType(resources.GetObject("shaiklist.Size"), System.Drawing.Size)
        Me.shaiklist.TabIndex = CType(resources.GetObject("shaiklist.TabIndex"), Integer)
        Me.shaiklist.Text = resources.GetString("shaiklist.Text")
        Me.shaiklist.Visible = CType(resources.GetObject("shaiklist.Visible"), Boolean)
        '
        'GroupBox6
        '
        Me.GroupBox6.AccessibleDescription = resources.GetString("GroupBox6.AccessibleDescription")
        Me.GroupBox6.AccessibleName = resources.GetString("GroupBox6.AccessibleName")
        Me.GroupBox6.Anchor = CType(resources.GetObject("GroupBox6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.BackgroundImage = CType(resources.GetObject("GroupBox6.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox6.Controls.Add(Me.recordtypelist)
        Me.GroupBox6.Dock = CType(resources.GetObject("GroupBox6.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox6.Enabled = CType(resources.GetObject("GroupBox6.Enabled"), Boolean)
        Me.GroupBox6.Font = CType(resources.GetObject("GroupBox6.Font"), System.Drawing.Font)
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.ImeMode = CType(resources.GetObject("GroupBox6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox6.Location = CType(resources.GetObject("GroupBox6.Location"), System.Drawing.Point)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = CType(resources.GetObject("GroupBox6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox6.Size = CType(resources.GetObject("GroupBox6.Size"), System.Drawing.Size)
        Me.GroupBox6.TabIndex = CType(resources.GetObject("GroupBox6.TabIndex"), Integer)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = resources.GetString("GroupBox6.Text")
        Me.GroupBox6.Visible = CType(resources.GetObject("GroupBox6.Visible"), Boolean)
        '
        'recordtypelist
        '
        Me.recordtypelist.AccessibleDescription = resources.GetString("recordtypelist.AccessibleDescription")
        Me.recordtypelist.AccessibleName = resources.GetString("recordtypelist.AccessibleName")
        Me.recordtypelist.Anchor = CType(resources.GetObject("recordtypelist.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.recordtypelist.BackgroundImage = CType(resources.GetObject("recordtypelist.BackgroundImage"), System.Drawing.Image)
        Me.recordtypelist.Dock = CType(resources.GetObject("recordtypelist.Dock"), System.Windows.Forms.DockStyle)
        Me.recordtypelist.Enabled = CType(resources.GetObject("recordtypelist.Enabled"), Boolean)
        Me.recordtypelist.Font = CType(resources.GetObject("recordtypelist.Font"), System.Drawing.Font)
        Me.recordtypelist.ImeMode = CType(resources.GetObject("recordtypelist.ImeMode"), System.Windows.Forms.ImeMode)
        Me.recordtypelist.IntegralHeight = CType(resources.GetObject("recordtypelist.IntegralHeight"), Boolean)
        Me.recordtypelist.ItemHeight = CType(resources.GetObject("recordtypelist.ItemHeight"), Integer)
        Me.recordtypelist.Items.AddRange(New Object() {resources.GetString("recordtypelist.Items"), resources.GetString("recordtypelist.Items1")})
        Me.recordtypelist.Location = CType(resources.GetObject("recordtypelist.Location"), System.Drawing.Point)
        Me.recordtypelist.MaxDropDownItems = CType(resources.GetObject("recordtypelist.MaxDropDownItems"), Integer)
        Me.recordtypelist.MaxLength = CType(resources.GetObject("recordtypelist.MaxLength"), Integer)
        Me.recordtypelist.Name = "recordtypelist"
        Me.recordtypelist.RightToLeft = CType(resources.GetObject("recordtypelist.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.recordtypelist.Size = CType(resources.GetObject("recordtypelist.Size"), System.Drawing.Size)
        Me.recordtypelist.TabIndex = CType(resources.GetObject("recordtypelist.TabIndex"), Integer)
        Me.recordtypelist.Text = resources.GetString("recordtypelist.Text")
        Me.recordtypelist.Visible = CType(resources.GetObject("recordtypelist.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Controls.Add(Me.languagelist)
        Me.GroupBox4.Dock = CType(resources.GetObject("GroupBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox4.Enabled = CType(resources.GetObject("GroupBox4.Enabled"), Boolean)
        Me.GroupBox4.Font = CType(resources.GetObject("GroupBox4.Font"), System.Drawing.Font)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.ImeMode = CType(resources.GetObject("GroupBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox4.Location = CType(resources.GetObject("GroupBox4.Location"), System.Drawing.Point)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = CType(resources.GetObject("GroupBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox4.Size = CType(resources.GetObject("GroupBox4.Size"), System.Drawing.Size)
        Me.GroupBox4.TabIndex = CType(resources.GetObject("GroupBox4.TabIndex"), Integer)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = resources.GetString("GroupBox4.Text")
        Me.GroupBox4.Visible = CType(resources.GetObject("GroupBox4.Visible"), Boolean)
        '
        'languagelist
        '
        Me.languagelist.AccessibleDescription = resources.GetString("languagelist.AccessibleDescription")
        Me.languagelist.AccessibleName = resources.GetString("languagelist.AccessibleName")
        Me.languagelist.Anchor = CType(resources.GetObject("languagelist.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.languagelist.BackgroundImage = CType(resources.GetObject("languagelist.BackgroundImage"), System.Drawing.Image)
        Me.languagelist.Dock = CType(resources.GetObject("languagelist.Dock"), System.Windows.Forms.DockStyle)
        Me.languagelist.Enabled = CType(resources.GetObject("languagelist.Enabled"), Boolean)
        Me.languagelist.Font = CType(resources.GetObject("languagelist.Font"), System.Drawing.Font)
        Me.languagelist.ImeMode = CType(resources.GetObject("languagelist.ImeMode"), System.Windows.Forms.ImeMode)
        Me.languagelist.IntegralHeight = CType(resources.GetObject("languagelist.IntegralHeight"), Boolean)
        Me.languagelist.ItemHeight = CType(resources.GetObject("languagelist.ItemHeight"), Integer)
        Me.languagelist.Items.AddRange(New Object() {resources.GetString("languagelist.Items"), resources.GetString("languagelist.Items1"), resources.GetString("languagelist.Items2"), resources.GetString("languagelist.Items3")})
        Me.languagelist.Location = CType(resources.GetObject("languagelist.Location"), System.Drawing.Point)
        Me.languagelist.MaxDropDownItems = CType(resources.GetObject("languagelist.MaxDropDownItems"), Integer)
        Me.languagelist.MaxLength = CType(resources.GetObject("languagelist.MaxLength"), Integer)
        Me.languagelist.Name = "languagelist"
        Me.languagelist.RightToLeft = CType(resources.GetObject("languagelist.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.languagelist.Size = CType(resources.GetObject("languagelist.Size"), System.Drawing.Size)
        Me.languagelist.TabIndex = CType(resources.GetObject("languagelist.TabIndex"), Integer)
        Me.languagelist.Text = resources.GetString("languagelist.Text")
        Me.languagelist.Visible = CType(resources.GetObject("languagelist.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.picHolder)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'picHolder
        '
        Me.picHolder.AccessibleDescription = resources.GetString("picHolder.AccessibleDescription")
        Me.picHolder.AccessibleName = resources.GetString("picHolder.AccessibleName")
        Me.picHolder.Anchor = CType(resources.GetObject("picHolder.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.picHolder.AutoScroll = CType(resources.GetObject("picHolder.AutoScroll"), Boolean)
        Me.picHolder.AutoScrollMargin = CType(resources.GetObject("picHolder.AutoScrollMargin"), System.Drawing.Size)
        Me.picHolder.AutoScrollMinSize = CType(resources.GetObject("picHolder.AutoScrollMinSize"), System.Drawing.Size)
        Me.picHolder.BackColor = System.Drawing.Color.Transparent
        Me.picHolder.BackgroundImage = CType(resources.GetObject("picHolder.BackgroundImage"), System.Drawing.Image)
        Me.picHolder.Dock = CType(resources.GetObject("picHolder.Dock"), System.Windows.Forms.DockStyle)
        Me.picHolder.Enabled = CType(resources.GetObject("picHolder.Enabled"), Boolean)
        Me.picHolder.Font = CType(resources.GetObject("picHolder.Font"), System.Drawing.Font)
        Me.picHolder.ImeMode = CType(resources.GetObject("picHolder.ImeMode"), System.Windows.Forms.ImeMode)
        Me.picHolder.Location = CType(resources.GetObject("picHolder.Location"), System.Drawing.Point)
        Me.picHolder.Name = "picHolder"
        Me.picHolder.RightToLeft = CType(resources.GetObject("picHolder.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.picHolder.Size = CType(resources.GetObject("picHolder.Size"), System.Drawing.Size)
        Me.picHolder.TabIndex = CType(resources.GetObject("picHolder.TabIndex"), Integer)
        Me.picHolder.Text = resources.GetString("picHolder.Text")
        Me.picHolder.Visible = CType(resources.GetObject("picHolder.Visible"), Boolean)
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AccessibleDescription = resources.GetString("WebBrowser1.AccessibleDescription")
        Me.WebBrowser1.AccessibleName = resources.GetString("WebBrowser1.AccessibleName")
        Me.WebBrowser1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.WebBrowser1.Anchor = CType(resources.GetObject("WebBrowser1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.BackgroundImage = CType(resources.GetObject("WebBrowser1.BackgroundImage"), System.Drawing.Image)
        Me.WebBrowser1.ContainingControl = Me
        Me.WebBrowser1.Dock = CType(resources.GetObject("WebBrowser1.Dock"), System.Windows.Forms.DockStyle)
        Me.WebBrowser1.Enabled = CType(resources.GetObject("WebBrowser1.Enabled"), Boolean)
        Me.WebBrowser1.Font = CType(resources.GetObject("WebBrowser1.Font"), System.Drawing.Font)
        Me.WebBrowser1.ImeMode = CType(resources.GetObject("WebBrowser1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.WebBrowser1.Location = CType(resources.GetObject("WebBrowser1.Location"), System.Drawing.Point)
        Me.WebBrowser1.OcxState = CType(resources.GetObject("WebBrowser1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.WebBrowser1.RightToLeft = CType(resources.GetObject("WebBrowser1.RightToLeft"), Boolean)
        Me.WebBrowser1.Size = CType(resources.GetObject("WebBrowser1.Size"), System.Drawing.Size)
        Me.WebBrowser1.TabIndex = CType(resources.GetObject("WebBrowser1.TabIndex"), Integer)
        Me.WebBrowser1.TabStop = False
        Me.WebBrowser1.Text = resources.GetString("WebBrowser1.Text")
        Me.WebBrowser1.Visible = CType(resources.GetObject("WebBrowser1.Visible"), Boolean)
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'Panel7
        '
        Me.Panel7.AccessibleDescription = resources.GetString("Panel7.AccessibleDescription")
        Me.Panel7.AccessibleName = resources.GetString("Panel7.AccessibleName")
        Me.Panel7.Anchor = CType(resources.GetObject("Panel7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel7.AutoScroll = CType(resources.GetObject("Panel7.AutoScroll"), Boolean)
        Me.Panel7.AutoScrollMargin = CType(resources.GetObject("Panel7.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel7.AutoScrollMinSize = CType(resources.GetObject("Panel7.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.AxRealAudio1)
        Me.Panel7.Controls.Add(Me.WebBrowser1)
        Me.Panel7.Dock = CType(resources.GetObject("Panel7.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel7.Enabled = CType(resources.GetObject("Panel7.Enabled"), Boolean)
        Me.Panel7.Font = CType(resources.GetObject("Panel7.Font"), System.Drawing.Font)
        Me.Panel7.ForeColor = System.Drawing.Color.Green
        Me.Panel7.ImeMode = CType(resources.GetObject("Panel7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel7.Location = CType(resources.GetObject("Panel7.Location"), System.Drawing.Point)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.RightToLeft = CType(resources.GetObject("Panel7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel7.Size = CType(resources.GetObject("Panel7.Size"), System.Drawing.Size)
        Me.Panel7.TabIndex = CType(resources.GetObject("Panel7.TabIndex"), Integer)
        Me.Panel7.Text = resources.GetString("Panel7.Text")
        Me.Panel7.Visible = CType(resources.GetObject("Panel7.Visible"), Boolean)
        '
        'AxRealAudio1
        '
        Me.AxRealAudio1.AccessibleDescription = resources.GetString("AxRealAudio1.AccessibleDescription")
        Me.AxRealAudio1.AccessibleName = resources.GetString("AxRealAudio1.AccessibleName")
        Me.AxRealAudio1.Anchor = CType(resources.GetObject("AxRealAudio1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AxRealAudio1.BackgroundImage = CType(resources.GetObject("AxRealAudio1.BackgroundImage"), System.Drawing.Image)
        Me.AxRealAudio1.ContainingControl = Me
        Me.AxRealAudio1.Dock = CType(resources.GetObject("AxRealAudio1.Dock"), System.Windows.Forms.DockStyle)
        Me.AxRealAudio1.Enabled = CType(resources.GetObject("AxRealAudio1.Enabled"), Boolean)
        Me.AxRealAudio1.Font = CType(resources.GetObject("AxRealAudio1.Font"), System.Drawing.Font)
        Me.AxRealAudio1.ImeMode = CType(resources.GetObject("AxRealAudio1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AxRealAudio1.Location = CType(resources.GetObject("AxRealAudio1.Location"), System.Drawing.Point)
        Me.AxRealAudio1.Name = "AxRealAudio1"
        Me.AxRealAudio1.OcxState = CType(resources.GetObject("AxRealAudio1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxRealAudio1.RightToLeft = CType(resources.GetObject("AxRealAudio1.RightToLeft"), Boolean)
        Me.AxRealAudio1.Size = CType(resources.GetObject("AxRealAudio1.Size"), System.Drawing.Size)
        Me.AxRealAudio1.TabIndex = CType(resources.GetObject("AxRealAudio1.TabIndex"), Integer)
        Me.AxRealAudio1.Text = resources.GetString("AxRealAudio1.Text")
        Me.AxRealAudio1.Visible = CType(resources.GetObject("AxRealAudio1.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = resources.GetString("Panel3.AccessibleDescription")
        Me.Panel3.AccessibleName = resources.GetString("Panel3.AccessibleName")
        Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
        Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.banner)
        Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
        Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'banner
        '
        Me.banner.AccessibleDescription = resources.GetString("banner.AccessibleDescription")
        Me.banner.AccessibleName = resources.GetString("banner.AccessibleName")
        Me.banner.Anchor = CType(resources.GetObject("banner.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.banner.BackgroundImage = CType(resources.GetObject("banner.BackgroundImage"), System.Drawing.Image)
        Me.banner.ContainingControl = Me
        Me.banner.Dock = CType(resources.GetObject("banner.Dock"), System.Windows.Forms.DockStyle)
        Me.banner.Enabled = CType(resources.GetObject("banner.Enabled"), Boolean)
        Me.banner.Font = CType(resources.GetObject("banner.Font"), System.Drawing.Font)
        Me.banner.ImeMode = CType(resources.GetObject("banner.ImeMode"), System.Windows.Forms.ImeMode)
        Me.banner.Location = CType(resources.GetObject("banner.Location"), System.Drawing.Point)
        Me.banner.OcxState = CType(resources.GetObject("banner.OcxState"), System.Windows.Forms.AxHost.State)
        Me.banner.RightToLeft = CType(resources.GetObject("banner.RightToLeft"), Boolean)
        Me.banner.Size = CType(resources.GetObject("banner.Size"), System.Drawing.Size)
        Me.banner.TabIndex = CType(resources.GetObject("banner.TabIndex"), Integer)
        Me.banner.TabStop = False
        Me.banner.Text = resources.GetString("banner.Text")
        Me.banner.Visible = CType(resources.GetObject("banner.Visible"), Boolean)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'tmrScroll
        '
        Me.tmrScroll.Interval = 10000
        '
        'Form1
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScale = False
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Form1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.googlepage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.WebBrowser1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.AxRealAudio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.banner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
