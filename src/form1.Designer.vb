Partial Class form1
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form1))
        Me.Button1 = New System.Windows.Forms.Button
        Me.t1 = New System.Windows.Forms.TextBox
        Me.t2 = New System.Windows.Forms.TextBox
        Me.t3 = New System.Windows.Forms.TextBox
        Me.t4 = New System.Windows.Forms.TextBox
        Me.t5 = New System.Windows.Forms.TextBox
        Me.t6 = New System.Windows.Forms.TextBox
        Me.T7 = New System.Windows.Forms.TextBox
        Me.d7 = New System.Windows.Forms.TextBox
        Me.d6 = New System.Windows.Forms.TextBox
        Me.d5 = New System.Windows.Forms.TextBox
        Me.d4 = New System.Windows.Forms.TextBox
        Me.d3 = New System.Windows.Forms.TextBox
        Me.d2 = New System.Windows.Forms.TextBox
        Me.d1 = New System.Windows.Forms.TextBox
        Me.s7 = New System.Windows.Forms.TextBox
        Me.s6 = New System.Windows.Forms.TextBox
        Me.s5 = New System.Windows.Forms.TextBox
        Me.s4 = New System.Windows.Forms.TextBox
        Me.s3 = New System.Windows.Forms.TextBox
        Me.s2 = New System.Windows.Forms.TextBox
        Me.s1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.h1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = CType(resources.GetObject("Button1.AccessibleDescription"), String)
        Me.Button1.AccessibleName = CType(resources.GetObject("Button1.AccessibleName"), String)
        Me.Button1.Anchor = CType(resources.GetObject("Button1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.Dock = CType(resources.GetObject("Button1.Dock"), System.Windows.Forms.DockStyle)
        Me.Button1.Enabled = CType(resources.GetObject("Button1.Enabled"), Boolean)
        Me.Button1.FlatStyle = CType(resources.GetObject("Button1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button1.Font = CType(resources.GetObject("Button1.Font"), System.Drawing.Font)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = CType(resources.GetObject("Button1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button1.ImageIndex = CType(resources.GetObject("Button1.ImageIndex"), Integer)
        Me.Button1.ImeMode = CType(resources.GetObject("Button1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button1.Location = CType(resources.GetObject("Button1.Location"), System.Drawing.Point)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = CType(resources.GetObject("Button1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button1.Size = CType(resources.GetObject("Button1.Size"), System.Drawing.Size)
        Me.Button1.TabIndex = CType(resources.GetObject("Button1.TabIndex"), Integer)
        Me.Button1.Text = resources.GetString("Button1.Text")
        Me.Button1.TextAlign = CType(resources.GetObject("Button1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button1.Visible = CType(resources.GetObject("Button1.Visible"), Boolean)
        '
        't1
        '
        Me.t1.AccessibleDescription = CType(resources.GetObject("t1.AccessibleDescription"), String)
        Me.t1.AccessibleName = CType(resources.GetObject("t1.AccessibleName"), String)
        Me.t1.Anchor = CType(resources.GetObject("t1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.t1.AutoSize = CType(resources.GetObject("t1.AutoSize"), Boolean)
        Me.t1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.t1.BackgroundImage = CType(resources.GetObject("t1.BackgroundImage"), System.Drawing.Image)
        Me.t1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t1.Dock = CType(resources.GetObject("t1.Dock"), System.Windows.Forms.DockStyle)
        Me.t1.Enabled = CType(resources.GetObject("t1.Enabled"), Boolean)
        Me.t1.Font = CType(resources.GetObject("t1.Font"), System.Drawing.Font)
        Me.t1.ForeColor = System.Drawing.Color.Blue
        Me.t1.ImeMode = CType(resources.GetObject("t1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.t1.Location = CType(resources.GetObject("t1.Location"), System.Drawing.Point)
        Me.t1.MaxLength = CType(resources.GetObject("t1.MaxLength"), Integer)
        Me.t1.Multiline = CType(resources.GetObject("t1.Multiline"), Boolean)
        Me.t1.Name = "t1"
        Me.t1.PasswordChar = CType(resources.GetObject("t1.PasswordChar"), Char)
        Me.t1.ReadOnly = True
        Me.t1.RightToLeft = CType(resources.GetObject("t1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.t1.ScrollBars = CType(resources.GetObject("t1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.t1.Size = CType(resources.GetObject("t1.Size"), System.Drawing.Size)
        Me.t1.TabIndex = CType(resources.GetObject("t1.TabIndex"), Integer)
        Me.t1.TabStop = False
        Me.t1.Text = resources.GetString("t1.Text")
        Me.t1.TextAlign = CType(resources.GetObject("t1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.t1.Visible = CType(resources.GetObject("t1.Visible"), Boolean)
        Me.t1.WordWrap = CType(resources.GetObject("t1.WordWrap"), Boolean)
        '
        't2
        '
        Me.t2.AccessibleDescription = CType(resources.GetObject("t2.AccessibleDescription"), String)
        Me.t2.AccessibleName = CType(resources.GetObject("t2.AccessibleName"), String)
        Me.t2.Anchor = CType(resources.GetObject("t2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.t2.AutoSize = CType(resources.GetObject("t2.AutoSize"), Boolean)
        Me.t2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.t2.BackgroundImage = CType(resources.GetObject("t2.BackgroundImage"), System.Drawing.Image)
        Me.t2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t2.Dock = CType(resources.GetObject("t2.Dock"), System.Windows.Forms.DockStyle)
        Me.t2.Enabled = CType(resources.GetObject("t2.Enabled"), Boolean)
        Me.t2.Font = CType(resources.GetObject("t2.Font"), System.Drawing.Font)
        Me.t2.ForeColor = System.Drawing.Color.Blue
        Me.t2.ImeMode = CType(resources.GetObject("t2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.t2.Location = CType(resources.GetObject("t2.Location"), System.Drawing.Point)
        Me.t2.MaxLength = CType(resources.GetObject("t2.MaxLength"), Integer)
        Me.t2.Multiline = CType(resources.GetObject("t2.Multiline"), Boolean)
        Me.t2.Name = "t2"
        Me.t2.PasswordChar = CType(resources.GetObject("t2.PasswordChar"), Char)
        Me.t2.ReadOnly = True
        Me.t2.RightToLeft = CType(resources.GetObject("t2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.t2.ScrollBars = CType(resources.GetObject("t2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.t2.Size = CType(resources.GetObject("t2.Size"), System.Drawing.Size)
        Me.t2.TabIndex = CType(resources.GetObject("t2.TabIndex"), Integer)
        Me.t2.TabStop = False
        Me.t2.Text = resources.GetString("t2.Text")
        Me.t2.TextAlign = CType(resources.GetObject("t2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.t2.Visible = CType(resources.GetObject("t2.Visible"), Boolean)
        Me.t2.WordWrap = CType(resources.GetObject("t2.WordWrap"), Boolean)
        '
        't3
        '
        Me.t3.AccessibleDescription = CType(resources.GetObject("t3.AccessibleDescription"), String)
        Me.t3.AccessibleName = CType(resources.GetObject("t3.AccessibleName"), String)
        Me.t3.Anchor = CType(resources.GetObject("t3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.t3.AutoSize = CType(resources.GetObject("t3.AutoSize"), Boolean)
        Me.t3.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.t3.BackgroundImage = CType(resources.GetObject("t3.BackgroundImage"), System.Drawing.Image)
        Me.t3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t3.Dock = CType(resources.GetObject("t3.Dock"), System.Windows.Forms.DockStyle)
        Me.t3.Enabled = CType(resources.GetObject("t3.Enabled"), Boolean)
        Me.t3.Font = CType(resources.GetObject("t3.Font"), System.Drawing.Font)
        Me.t3.ForeColor = System.Drawing.Color.Blue
        Me.t3.ImeMode = CType(resources.GetObject("t3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.t3.Location = CType(resources.GetObject("t3.Location"), System.Drawing.Point)
        Me.t3.MaxLength = CType(resources.GetObject("t3.MaxLength"), Integer)
        Me.t3.Multiline = CType(resources.GetObject("t3.Multiline"), Boolean)
        Me.t3.Name = "t3"
        Me.t3.PasswordChar = CType(resources.GetObject("t3.PasswordChar"), Char)
        Me.t3.ReadOnly = True
        Me.t3.RightToLeft = CType(resources.GetObject("t3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.t3.ScrollBars = CType(resources.GetObject("t3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.t3.Size = CType(resources.GetObject("t3.Size"), System.Drawing.Size)
        Me.t3.TabIndex = CType(resources.GetObject("t3.TabIndex"), Integer)
        Me.t3.TabStop = False
        Me.t3.Text = resources.GetString("t3.Text")
        Me.t3.TextAlign = CType(resources.GetObject("t3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.t3.Visible = CType(resources.GetObject("t3.Visible"), Boolean)
        Me.t3.WordWrap = CType(resources.GetObject("t3.WordWrap"), Boolean)
        '
        't4
        '
        Me.t4.AccessibleDescription = CType(resources.GetObject("t4.AccessibleDescription"), String)
        Me.t4.AccessibleName = CType(resources.GetObject("t4.AccessibleName"), String)
        Me.t4.Anchor = CType(resources.GetObject("t4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.t4.AutoSize = CType(resources.GetObject("t4.AutoSize"), Boolean)
        Me.t4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.t4.BackgroundImage = CType(resources.GetObject("t4.BackgroundImage"), System.Drawing.Image)
        Me.t4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t4.Dock = CType(resources.GetObject("t4.Dock"), System.Windows.Forms.DockStyle)
        Me.t4.Enabled = CType(resources.GetObject("t4.Enabled"), Boolean)
        Me.t4.Font = CType(resources.GetObject("t4.Font"), System.Drawing.Font)
        Me.t4.ForeColor = System.Drawing.Color.Blue
        Me.t4.ImeMode = CType(resources.GetObject("t4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.t4.Location = CType(resources.GetObject("t4.Location"), System.Drawing.Point)
        Me.t4.MaxLength = CType(resources.GetObject("t4.MaxLength"), Integer)
        Me.t4.Multiline = CType(resources.GetObject("t4.Multiline"), Boolean)
        Me.t4.Name = "t4"
        Me.t4.PasswordChar = CType(resources.GetObject("t4.PasswordChar"), Char)
        Me.t4.ReadOnly = True
        Me.t4.RightToLeft = CType(resources.GetObject("t4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.t4.ScrollBars = CType(resources.GetObject("t4.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.t4.Size = CType(resources.GetObject("t4.Size"), System.Drawing.Size)
        Me.t4.TabIndex = CType(resources.GetObject("t4.TabIndex"), Integer)
        Me.t4.TabStop = False
        Me.t4.Text = resources.GetString("t4.Text")
        Me.t4.TextAlign = CType(resources.GetObject("t4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.t4.Visible = CType(resources.GetObject("t4.Visible"), Boolean)
        Me.t4.WordWrap = CType(resources.GetObject("t4.WordWrap"), Boolean)
        '
        't5
        '
        Me.t5.AccessibleDescription = CType(resources.GetObject("t5.AccessibleDescription"), String)
        Me.t5.AccessibleName = CType(resources.GetObject("t5.AccessibleName"), String)
        Me.t5.Anchor = CType(resources.GetObject("t5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.t5.AutoSize = CType(resources.GetObject("t5.AutoSize"), Boolean)
        Me.t5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.t5.BackgroundImage = CType(resources.GetObject("t5.BackgroundImage"), System.Drawing.Image)
        Me.t5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t5.Dock = CType(resources.GetObject("t5.Dock"), System.Windows.Forms.DockStyle)
        Me.t5.Enabled = CType(resources.GetObject("t5.Enabled"), Boolean)
        Me.t5.Font = CType(resources.GetObject("t5.Font"), System.Drawing.Font)
        Me.t5.ForeColor = System.Drawing.Color.Blue
        Me.t5.ImeMode = CType(resources.GetObject("t5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.t5.Location = CType(resources.GetObject("t5.Location"), System.Drawing.Point)
        Me.t5.MaxLength = CType(resources.GetObject("t5.MaxLength"), Integer)
        Me.t5.Multiline = CType(resources.GetObject("t5.Multiline"), Boolean)
        Me.t5.Name = "t5"
        Me.t5.PasswordChar = CType(resources.GetObject("t5.PasswordChar"), Char)
        Me.t5.ReadOnly = True
        Me.t5.RightToLeft = CType(resources.GetObject("t5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.t5.ScrollBars = CType(resources.GetObject("t5.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.t5.Size = CType(resources.GetObject("t5.Size"), System.Drawing.Size)
        Me.t5.TabIndex = CType(resources.GetObject("t5.TabIndex"), Integer)
        Me.t5.TabStop = False
        Me.t5.Text = resources.GetString("t5.Text")
        Me.t5.TextAlign = CType(resources.GetObject("t5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.t5.Visible = CType(resources.GetObject("t5.Visible"), Boolean)
        Me.t5.WordWrap = CType(resources.GetObject("t5.WordWrap"), Boolean)
        '
        't6
        '
        Me.t6.AccessibleDescription = CType(resources.GetObject("t6.AccessibleDescription"), String)
        Me.t6.AccessibleName = CType(resources.GetObject("t6.AccessibleName"), String)
        Me.t6.Anchor = CType(resources.GetObject("t6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.t6.AutoSize = CType(resources.GetObject("t6.AutoSize"), Boolean)
        Me.t6.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.t6.BackgroundImage = CType(resources.GetObject("t6.BackgroundImage"), System.Drawing.Image)
        Me.t6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t6.Dock = CType(resources.GetObject("t6.Dock"), System.Windows.Forms.DockStyle)
        Me.t6.Enabled = CType(resources.GetObject("t6.Enabled"), Boolean)
        Me.t6.Font = CType(resources.GetObject("t6.Font"), System.Drawing.Font)
        Me.t6.ForeColor = System.Drawing.Color.Blue
        Me.t6.ImeMode = CType(resources.GetObject("t6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.t6.Location = CType(resources.GetObject("t6.Location"), System.Drawing.Point)
        Me.t6.MaxLength = CType(resources.GetObject("t6.MaxLength"), Integer)
        Me.t6.Multiline = CType(resources.GetObject("t6.Multiline"), Boolean)
        Me.t6.Name = "t6"
        Me.t6.PasswordChar = CType(resources.GetObject("t6.PasswordChar"), Char)
        Me.t6.ReadOnly = True
        Me.t6.RightToLeft = CType(resources.GetObject("t6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.t6.ScrollBars = CType(resources.GetObject("t6.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.t6.Size = CType(resources.GetObject("t6.Size"), System.Drawing.Size)
        Me.t6.TabIndex = CType(resources.GetObject("t6.TabIndex"), Integer)
        Me.t6.TabStop = False
        Me.t6.Text = resources.GetString("t6.Text")
        Me.t6.TextAlign = CType(resources.GetObject("t6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.t6.Visible = CType(resources.GetObject("t6.Visible"), Boolean)
        Me.t6.WordWrap = CType(resources.GetObject("t6.WordWrap"), Boolean)
        '
        'T7
        '
        Me.T7.AccessibleDescription = CType(resources.GetObject("T7.AccessibleDescription"), String)
        Me.T7.AccessibleName = CType(resources.GetObject("T7.AccessibleName"), String)
        Me.T7.Anchor = CType(resources.GetObject("T7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.T7.AutoSize = CType(resources.GetObject("T7.AutoSize"), Boolean)
        Me.T7.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.T7.BackgroundImage = CType(resources.GetObject("T7.BackgroundImage"), System.Drawing.Image)
        Me.T7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T7.Dock = CType(resources.GetObject("T7.Dock"), System.Windows.Forms.DockStyle)
        Me.T7.Enabled = CType(resources.GetObject("T7.Enabled"), Boolean)
        Me.T7.Font = CType(resources.GetObject("T7.Font"), System.Drawing.Font)
        Me.T7.ForeColor = System.Drawing.Color.Blue
        Me.T7.ImeMode = CType(resources.GetObject("T7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.T7.Location = CType(resources.GetObject("T7.Location"), System.Drawing.Point)
        Me.T7.MaxLength = CType(resources.GetObject("T7.MaxLength"), Integer)
        Me.T7.Multiline = CType(resources.GetObject("T7.Multiline"), Boolean)
        Me.T7.Name = "T7"
        Me.T7.PasswordChar = CType(resources.GetObject("T7.PasswordChar"), Char)
        Me.T7.ReadOnly = True
        Me.T7.RightToLeft = CType(resources.GetObject("T7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.T7.ScrollBars = CType(resources.GetObject("T7.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.T7.Size = CType(resources.GetObject("T7.Size"), System.Drawing.Size)
        Me.T7.TabIndex = CType(resources.GetObject("T7.TabIndex"), Integer)
        Me.T7.TabStop = False
        Me.T7.Text = resources.GetString("T7.Text")
        Me.T7.TextAlign = CType(resources.GetObject("T7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.T7.Visible = CType(resources.GetObject("T7.Visible"), Boolean)
        Me.T7.WordWrap = CType(resources.GetObject("T7.WordWrap"), Boolean)
        '
        'd7
        '
        Me.d7.AccessibleDescription = CType(resources.GetObject("d7.AccessibleDescription"), String)
        Me.d7.AccessibleName = CType(resources.GetObject("d7.AccessibleName"), String)
        Me.d7.Anchor = CType(resources.GetObject("d7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.d7.AutoSize = CType(resources.GetObject("d7.AutoSize"), Boolean)
        Me.d7.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.d7.BackgroundImage = CType(resources.GetObject("d7.BackgroundImage"), System.Drawing.Image)
        Me.d7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.d7.Dock = CType(resources.GetObject("d7.Dock"), System.Windows.Forms.DockStyle)
        Me.d7.Enabled = CType(resources.GetObject("d7.Enabled"), Boolean)
        Me.d7.Font = CType(resources.GetObject("d7.Font"), System.Drawing.Font)
        Me.d7.ForeColor = System.Drawing.Color.Red
        Me.d7.ImeMode = CType(resources.GetObject("d7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.d7.Location = CType(resources.GetObject("d7.Location"), System.Drawing.Point)
        Me.d7.MaxLength = CType(resources.GetObject("d7.MaxLength"), Integer)
        Me.d7.Multiline = CType(resources.GetObject("d7.Multiline"), Boolean)
        Me.d7.Name = "d7"
        Me.d7.PasswordChar = CType(resources.GetObject("d7.PasswordChar"), Char)
        Me.d7.ReadOnly = True
        Me.d7.RightToLeft = CType(resources.GetObject("d7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.d7.ScrollBars = CType(resources.GetObject("d7.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.d7.Size = CType(resources.GetObject("d7.Size"), System.Drawing.Size)
        Me.d7.TabIndex = CType(resources.GetObject("d7.TabIndex"), Integer)
        Me.d7.Text = resources.GetString("d7.Text")
        Me.d7.TextAlign = CType(resources.GetObject("d7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.d7.Visible = CType(resources.GetObject("d7.Visible"), Boolean)
        Me.d7.WordWrap = CType(resources.GetObject("d7.WordWrap"), Boolean)
        '
        'd6
        '
        Me.d6.AccessibleDescription = CType(resources.GetObject("d6.AccessibleDescription"), String)
        Me.d6.AccessibleName = CType(resources.GetObject("d6.AccessibleName"), String)
        Me.d6.Anchor = CType(resources.GetObject("d6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.d6.AutoSize = CType(resources.GetObject("d6.AutoSize"), Boolean)
        Me.d6.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.d6.BackgroundImage = CType(resources.GetObject("d6.BackgroundImage"), System.Drawing.Image)
        Me.d6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.d6.Dock = CType(resources.GetObject("d6.Dock"), System.Windows.Forms.DockStyle)
        Me.d6.Enabled = CType(resources.GetObject("d6.Enabled"), Boolean)
        Me.d6.Font = CType(resources.GetObject("d6.Font"), System.Drawing.Font)
        Me.d6.ForeColor = System.Drawing.Color.Red
        Me.d6.ImeMode = CType(resources.GetObject("d6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.d6.Location = CType(resources.GetObject("d6.Location"), System.Drawing.Point)
        Me.d6.MaxLength = CType(resources.GetObject("d6.MaxLength"), Integer)
        Me.d6.Multiline = CType(resources.GetObject("d6.Multiline"), Boolean)
        Me.d6.Name = "d6"
        Me.d6.PasswordChar = CType(resources.GetObject("d6.PasswordChar"), Char)
        Me.d6.ReadOnly = True
        Me.d6.RightToLeft = CType(resources.GetObject("d6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.d6.ScrollBars = CType(resources.GetObject("d6.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.d6.Size = CType(resources.GetObject("d6.Size"), System.Drawing.Size)
        Me.d6.TabIndex = CType(resources.GetObject("d6.TabIndex"), Integer)
        Me.d6.Text = resources.GetString("d6.Text")
        Me.d6.TextAlign = CType(resources.GetObject("d6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.d6.Visible = CType(resources.GetObject("d6.Visible"), Boolean)
        Me.d6.WordWrap = CType(resources.GetObject("d6.WordWrap"), Boolean)
        '
        'd5
        '
        Me.d5.AccessibleDescription = CType(resources.GetObject("d5.AccessibleDescription"), String)
        Me.d5.AccessibleName = CType(resources.GetObject("d5.AccessibleName"), String)
        Me.d5.Anchor = CType(resources.GetObject("d5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.d5.AutoSize = CType(resources.GetObject("d5.AutoSize"), Boolean)
        Me.d5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.d5.BackgroundImage = CType(resources.GetObject("d5.BackgroundImage"), System.Drawing.Image)
        Me.d5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.d5.Dock = CType(resources.GetObject("d5.Dock"), System.Windows.Forms.DockStyle)
        Me.d5.Enabled = CType(resources.GetObject("d5.Enabled"), Boolean)
        Me.d5.Font = CType(resources.GetObject("d5.Font"), System.Drawing.Font)
        Me.d5.ForeColor = System.Drawing.Color.Red
        Me.d5.ImeMode = CType(resources.GetObject("d5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.d5.Location = CType(resources.GetObject("d5.Location"), System.Drawing.Point)
        Me.d5.MaxLength = CType(resources.GetObject("d5.MaxLength"), Integer)
        Me.d5.Multiline = CType(resources.GetObject("d5.Multiline"), Boolean)
        Me.d5.Name = "d5"
        Me.d5.PasswordChar = CType(resources.GetObject("d5.PasswordChar"), Char)
        Me.d5.ReadOnly = True
        Me.d5.RightToLeft = CType(resources.GetObject("d5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.d5.ScrollBars = CType(resources.GetObject("d5.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.d5.Size = CType(resources.GetObject("d5.Size"), System.Drawing.Size)
        Me.d5.TabIndex = CType(resources.GetObject("d5.TabIndex"), Integer)
        Me.d5.Text = resources.GetString("d5.Text")
        Me.d5.TextAlign = CType(resources.GetObject("d5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.d5.Visible = CType(resources.GetObject("d5.Visible"), Boolean)
        Me.d5.WordWrap = CType(resources.GetObject("d5.WordWrap"), Boolean)
        '
        'd4
        '
        Me.d4.AccessibleDescription = CType(resources.GetObject("d4.AccessibleDescription"), String)
        Me.d4.AccessibleName = CType(resources.GetObject("d4.AccessibleName"), String)
        Me.d4.Anchor = CType(resources.GetObject("d4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.d4.AutoSize = CType(resources.GetObject("d4.AutoSize"), Boolean)
        Me.d4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.d4.BackgroundImage = CType(resources.GetObject("d4.BackgroundImage"), System.Drawing.Image)
        Me.d4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.d4.Dock = CType(resources.GetObject("d4.Dock"), System.Windows.Forms.DockStyle)
        Me.d4.Enabled = CType(resources.GetObject("d4.Enabled"), Boolean)
        Me.d4.Font = CType(resources.GetObject("d4.Font"), System.Drawing.Font)
        Me.d4.ForeColor = System.Drawing.Color.Red
        Me.d4.ImeMode = CType(resources.GetObject("d4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.d4.Location = CType(resources.GetObject("d4.Location"), System.Drawing.Point)
        Me.d4.MaxLength = CType(resources.GetObject("d4.MaxLength"), Integer)
        Me.d4.Multiline = CType(resources.GetObject("d4.Multiline"), Boolean)
        Me.d4.Name = "d4"
        Me.d4.PasswordChar = CType(resources.GetObject("d4.PasswordChar"), Char)
        Me.d4.ReadOnly = True
        Me.d4.RightToLeft = CType(resources.GetObject("d4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.d4.ScrollBars = CType(resources.GetObject("d4.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.d4.Size = CType(resources.GetObject("d4.Size"), System.Drawing.Size)
        Me.d4.TabIndex = CType(resources.GetObject("d4.TabIndex"), Integer)
        Me.d4.Text = resources.GetString("d4.Text")
        Me.d4.TextAlign = CType(resources.GetObject("d4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.d4.Visible = CType(resources.GetObject("d4.Visible"), Boolean)
        Me.d4.WordWrap = CType(resources.GetObject("d4.WordWrap"), Boolean)
        '
        'd3
        '
        Me.d3.AccessibleDescription = CType(resources.GetObject("d3.AccessibleDescription"), String)
        Me.d3.AccessibleName = CType(resources.GetObject("d3.AccessibleName"), String)
        Me.d3.Anchor = CType(resources.GetObject("d3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.d3.AutoSize = CType(resources.GetObject("d3.AutoSize"), Boolean)
        Me.d3.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.d3.BackgroundImage = CType(resources.GetObject("d3.BackgroundImage"), System.Drawing.Image)
        Me.d3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.d3.Dock = CType(resources.GetObject("d3.Dock"), System.Windows.Forms.DockStyle)
        Me.d3.Enabled = CType(resources.GetObject("d3.Enabled"), Boolean)
        Me.d3.Font = CType(resources.GetObject("d3.Font"), System.Drawing.Font)
        Me.d3.ForeColor = System.Drawing.Color.Red
        Me.d3.ImeMode = CType(resources.GetObject("d3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.d3.Location = CType(resources.GetObject("d3.Location"), System.Drawing.Point)
        Me.d3.MaxLength = CType(resources.GetObject("d3.MaxLength"), Integer)
        Me.d3.Multiline = CType(resources.GetObject("d3.Multiline"), Boolean)
        Me.d3.Name = "d3"
        Me.d3.PasswordChar = CType(resources.GetObject("d3.PasswordChar"), Char)
        Me.d3.ReadOnly = True
        Me.d3.RightToLeft = CType(resources.GetObject("d3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.d3.ScrollBars = CType(resources.GetObject("d3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.d3.Size = CType(resources.GetObject("d3.Size"), System.Drawing.Size)
        Me.d3.TabIndex = CType(resources.GetObject("d3.TabIndex"), Integer)
        Me.d3.Text = resources.GetString("d3.Text")
        Me.d3.TextAlign = CType(resources.GetObject("d3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.d3.Visible = CType(resources.GetObject("d3.Visible"), Boolean)
        Me.d3.WordWrap = CType(resources.GetObject("d3.WordWrap"), Boolean)
        '
        'd2
        '
        Me.d2.AccessibleDescription = CType(resources.GetObject("d2.AccessibleDescription"), String)
        Me.d2.AccessibleName = CType(resources.GetObject("d2.AccessibleName"), String)
        Me.d2.Anchor = CType(resources.GetObject("d2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.d2.AutoSize = CType(resources.GetObject("d2.AutoSize"), Boolean)
        Me.d2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.d2.BackgroundImage = CType(resources.GetObject("d2.BackgroundImage"), System.Drawing.Image)
        Me.d2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.d2.Dock = CType(resources.GetObject("d2.Dock"), System.Windows.Forms.DockStyle)
        Me.d2.Enabled = CType(resources.GetObject("d2.Enabled"), Boolean)
        Me.d2.Font = CType(resources.GetObject("d2.Font"), System.Drawing.Font)
        Me.d2.ForeColor = System.Drawing.Color.Red
        Me.d2.ImeMode = CType(resources.GetObject("d2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.d2.Location = CType(resources.GetObject("d2.Location"), System.Drawing.Point)
        Me.d2.MaxLength = CType(resources.GetObject("d2.MaxLength"), Integer)
        Me.d2.Multiline = CType(resources.GetObject("d2.Multiline"), Boolean)
        Me.d2.Name = "d2"
        Me.d2.PasswordChar = CType(resources.GetObject("d2.PasswordChar"), Char)
        Me.d2.ReadOnly = True
        Me.d2.RightToLeft = CType(resources.GetObject("d2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.d2.ScrollBars = CType(resources.GetObject("d2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.d2.Size = CType(resources.GetObject("d2.Size"), System.Drawing.Size)
        Me.d2.TabIndex = CType(resources.GetObject("d2.TabIndex"), Integer)
        Me.d2.Text = resources.GetString("d2.Text")
        Me.d2.TextAlign = CType(resources.GetObject("d2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.d2.Visible = CType(resources.GetObject("d2.Visible"), Boolean)
        Me.d2.WordWrap = CType(resources.GetObject("d2.WordWrap"), Boolean)
        '
        'd1
        '
        Me.d1.AccessibleDescription = CType(resources.GetObject("d1.AccessibleDescription"), String)
        Me.d1.AccessibleName = CType(resources.GetObject("d1.AccessibleName"), String)
        Me.d1.Anchor = CType(resources.GetObject("d1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.d1.AutoSize = CType(resources.GetObject("d1.AutoSize"), Boolean)
        Me.d1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        Me.d1.BackgroundImage = CType(resources.GetObject("d1.BackgroundImage"), System.Drawing.Image)
        Me.d1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.d1.Dock = CType(resources.GetObject("d1.Dock"), System.Windows.Forms.DockStyle)
        Me.d1.Enabled = CType(resources.GetObject("d1.Enabled"), Boolean)
        Me.d1.Font = CType(resources.GetObject("d1.Font"), System.Drawing.Font)
        Me.d1.ForeColor = System.Drawing.Color.Red
        Me.d1.ImeMode = CType(resources.GetObject("d1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.d1.Location = CType(resources.GetObject("d1.Location"), System.Drawing.Point)
        Me.d1.MaxLength = CType(resources.GetObject("d1.MaxLength"), Integer)
        Me.d1.Multiline = CType(resources.GetObject("d1.Multiline"), Boolean)
        Me.d1.Name = "d1"
        Me.d1.PasswordChar = CType(resources.GetObject("d1.PasswordChar"), Char)
        Me.d1.ReadOnly = True
        Me.d1.RightToLeft = CType(resources.GetObject("d1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.d1.ScrollBars = CType(resources.GetObject("d1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.d1.Size = CType(resources.GetObject("d1.Size"), System.Drawing.Size)
        Me.d1.TabIndex = CType(resources.GetObject("d1.TabIndex"), Integer)
        Me.d1.Text = resources.GetString("d1.Text")
        Me.d1.TextAlign = CType(resources.GetObject("d1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.d1.Visible = CType(resources.GetObject("d1.Visible"), Boolean)
        Me.d1.WordWrap = CType(resources.GetObject("d1.WordWrap"), Boolean)
        '
        's7
        '
        Me.s7.AccessibleDescription = CType(resources.GetObject("s7.AccessibleDescription"), String)
        Me.s7.AccessibleName = CType(resources.GetObject("s7.AccessibleName"), String)
        Me.s7.Anchor = CType(resources.GetObject("s7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.s7.AutoSize = CType(resources.GetObject("s7.AutoSize"), Boolean)
        Me.s7.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me.s7.BackgroundImage = CType(resources.GetObject("s7.BackgroundImage"), System.Drawing.Image)
        Me.s7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.s7.Dock = CType(resources.GetObject("s7.Dock"), System.Windows.Forms.DockStyle)
        Me.s7.Enabled = CType(resources.GetObject("s7.Enabled"), Boolean)
        Me.s7.Font = CType(resources.GetObject("s7.Font"), System.Drawing.Font)
        Me.s7.ForeColor = System.Drawing.Color.Magenta
        Me.s7.ImeMode = CType(resources.GetObject("s7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.s7.Location = CType(resources.GetObject("s7.Location"), System.Drawing.Point)
        Me.s7.MaxLength = CType(resources.GetObject("s7.MaxLength"), Integer)
        Me.s7.Multiline = CType(resources.GetObject("s7.Multiline"), Boolean)
        Me.s7.Name = "s7"
        Me.s7.PasswordChar = CType(resources.GetObject("s7.PasswordChar"), Char)
        Me.s7.ReadOnly = True
        Me.s7.RightToLeft = CType(resources.GetObject("s7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.s7.ScrollBars = CType(resources.GetObject("s7.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.s7.Size = CType(resources.GetObject("s7.Size"), System.Drawing.Size)
        Me.s7.TabIndex = CType(resources.GetObject("s7.TabIndex"), Integer)
        Me.s7.Text = resources.GetString("s7.Text")
        Me.s7.TextAlign = CType(resources.GetObject("s7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.s7.Visible = CType(resources.GetObject("s7.Visible"), Boolean)
        Me.s7.WordWrap = CType(resources.GetObject("s7.WordWrap"), Boolean)
        '
        's6
        '
        Me.s6.AccessibleDescription = CType(resources.GetObject("s6.AccessibleDescription"), String)
        Me.s6.AccessibleName = CType(resources.GetObject("s6.AccessibleName"), String)
        Me.s6.Anchor = CType(resources.GetObject("s6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.s6.AutoSize = CType(resources.GetObject("s6.AutoSize"), Boolean)
        Me.s6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me.s6.BackgroundImage = CType(resources.GetObject("s6.BackgroundImage"), System.Drawing.Image)
        Me.s6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.s6.Dock = CType(resources.GetObject("s6.Dock"), System.Windows.Forms.DockStyle)
        Me.s6.Enabled = CType(resources.GetObject("s6.Enabled"), Boolean)
        Me.s6.Font = CType(resources.GetObject("s6.Font"), System.Drawing.Font)
        Me.s6.ForeColor = System.Drawing.Color.Magenta
        Me.s6.ImeMode = CType(resources.GetObject("s6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.s6.Location = CType(resources.GetObject("s6.Location"), System.Drawing.Point)
        Me.s6.MaxLength = CType(resources.GetObject("s6.MaxLength"), Integer)
        Me.s6.Multiline = CType(resources.GetObject("s6.Multiline"), Boolean)
        Me.s6.Name = "s6"
        Me.s6.PasswordChar = CType(resources.GetObject("s6.PasswordChar"), Char)
        Me.s6.ReadOnly = True
        Me.s6.RightToLeft = CType(resources.GetObject("s6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.s6.ScrollBars = CType(resources.GetObject("s6.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.s6.Size = CType(resources.GetObject("s6.Size"), System.Drawing.Size)
        Me.s6.TabIndex = CType(resources.GetObject("s6.TabIndex"), Integer)
        Me.s6.Text = resources.GetString("s6.Text")
        Me.s6.TextAlign = CType(resources.GetObject("s6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.s6.Visible = CType(resources.GetObject("s6.Visible"), Boolean)
        Me.s6.WordWrap = CType(resources.GetObject("s6.WordWrap"), Boolean)
        '
        's5
        '
        Me.s5.AccessibleDescription = CType(resources.GetObject("s5.AccessibleDescription"), String)
        Me.s5.AccessibleName = CType(resources.GetObject("s5.AccessibleName"), String)
        Me.s5.Anchor = CType(resources.GetObject("s5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.s5.AutoSize = CType(resources.GetObject("s5.AutoSize"), Boolean)
        Me.s5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me.s5.BackgroundImage = CType(resources.GetObject("s5.BackgroundImage"), System.Drawing.Image)
        Me.s5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.s5.Dock = CType(resources.GetObject("s5.Dock"), System.Windows.Forms.DockStyle)
        Me.s5.Enabled = CType(resources.GetObject("s5.Enabled"), Boolean)
        Me.s5.Font = CType(resources.GetObject("s5.Font"), System.Drawing.Font)
        Me.s5.ForeColor = System.Drawing.Color.Magenta
        Me.s5.ImeMode = CType(resources.GetObject("s5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.s5.Location = CType(resources.GetObject("s5.Location"), System.Drawing.Point)
        Me.s5.MaxLength = CType(resources.GetObject("s5.MaxLength"), Integer)
        Me.s5.Multiline = CType(resources.GetObject("s5.Multiline"), Boolean)
        Me.s5.Name = "s5"
        Me.s5.PasswordChar = CType(resources.GetObject("s5.PasswordChar"), Char)
        Me.s5.ReadOnly = True
        Me.s5.RightToLeft = CType(resources.GetObject("s5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.s5.ScrollBars = CType(resources.GetObject("s5.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.s5.Size = CType(resources.GetObject("s5.Size"), System.Drawing.Size)
        Me.s5.TabIndex = CType(resources.GetObject("s5.TabIndex"), Integer)
        Me.s5.Text = resources.GetString("s5.Text")
        Me.s5.TextAlign = CType(resources.GetObject("s5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.s5.Visible = CType(resources.GetObject("s5.Visible"), Boolean)
        Me.s5.WordWrap = CType(resources.GetObject("s5.WordWrap"), Boolean)
        '
        's4
        '
        Me.s4.AccessibleDescription = CType(resources.GetObject("s4.AccessibleDescription"), String)
        Me.s4.AccessibleName = CType(resources.GetObject("s4.AccessibleName"), String)
        Me.s4.Anchor = CType(resources.GetObject("s4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.s4.AutoSize = CType(resources.GetObject("s4.AutoSize"), Boolean)
        Me.s4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me.s4.BackgroundImage = CType(resources.GetObject("s4.BackgroundImage"), System.Drawing.Image)
        Me.s4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.s4.Dock = CType(resources.GetObject("s4.Dock"), System.Windows.Forms.DockStyle)
        Me.s4.Enabled = CType(resources.GetObject("s4.Enabled"), Boolean)
        Me.s4.Font = CType(resources.GetObject("s4.Font"), System.Drawing.Font)
        Me.s4.ForeColor = System.Drawing.Color.Magenta
        Me.s4.ImeMode = CType(resources.GetObject("s4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.s4.Location = CType(resources.GetObject("s4.Location"), System.Drawing.Point)
        Me.s4.MaxLength = CType(resources.GetObject("s4.MaxLength"), Integer)
        Me.s4.Multiline = CType(resources.GetObject("s4.Multiline"), Boolean)
        Me.s4.Name = "s4"
        Me.s4.PasswordChar = CType(resources.GetObject("s4.PasswordChar"), Char)
        Me.s4.ReadOnly = True
        Me.s4.RightToLeft = CType(resources.GetObject("s4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.s4.ScrollBars = CType(resources.GetObject("s4.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.s4.Size = CType(resources.GetObject("s4.Size"), System.Drawing.Size)
        Me.s4.TabIndex = CType(resources.GetObject("s4.TabIndex"), Integer)
        Me.s4.Text = resources.GetString("s4.Text")
        Me.s4.TextAlign = CType(resources.GetObject("s4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.s4.Visible = CType(resources.GetObject("s4.Visible"), Boolean)
        Me.s4.WordWrap = CType(resources.GetObject("s4.WordWrap"), Boolean)
        '
        's3
        '
        Me.s3.AccessibleDescription = CType(resources.GetObject("s3.AccessibleDescription"), String)
        Me.s3.AccessibleName = CType(resources.GetObject("s3.AccessibleName"), String)
        Me.s3.Anchor = CType(resources.GetObject("s3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.s3.AutoSize = CType(resources.GetObject("s3.AutoSize"), Boolean)
        Me.s3.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me.s3.BackgroundImage = CType(resources.GetObject("s3.BackgroundImage"), System.Drawing.Image)
        Me.s3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.s3.Dock = CType(resources.GetObject("s3.Dock"), System.Windows.Forms.DockStyle)
        Me.s3.Enabled = CType(resources.GetObject("s3.Enabled"), Boolean)
        Me.s3.Font = CType(resources.GetObject("s3.Font"), System.Drawing.Font)
        Me.s3.ForeColor = System.Drawing.Color.Magenta
        Me.s3.ImeMode = CType(resources.GetObject("s3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.s3.Location = CType(resources.GetObject("s3.Location"), System.Drawing.Point)
        Me.s3.MaxLength = CType(resources.GetObject("s3.MaxLength"), Integer)
        Me.s3.Multiline = CType(resources.GetObject("s3.Multiline"), Boolean)
        Me.s3.Name = "s3"
        Me.s3.PasswordChar = CType(resources.GetObject("s3.PasswordChar"), Char)
        Me.s3.ReadOnly = True
        Me.s3.RightToLeft = CType(resources.GetObject("s3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.s3.ScrollBars = CType(resources.GetObject("s3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.s3.Size = CType(resources.GetObject("s3.Size"), System.Drawing.Size)
        Me.s3.TabIndex = CType(resources.GetObject("s3.TabIndex"), Integer)
        Me.s3.Text = resources.GetString("s3.Text")
        Me.s3.TextAlign = CType(resources.GetObject("s3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.s3.Visible = CType(resources.GetObject("s3.Visible"), Boolean)
        Me.s3.WordWrap = CType(resources.GetObject("s3.WordWrap"), Boolean)
        '
        's2
        '
        Me.s2.AccessibleDescription = CType(resources.GetObject("s2.AccessibleDescription"), String)
        Me.s2.AccessibleName = CType(resources.GetObject("s2.AccessibleName"), String)
        Me.s2.Anchor = CType(resources.GetObject("s2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.s2.AutoSize = CType(resources.GetObject("s2.AutoSize"), Boolean)
        Me.s2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me.s2.BackgroundImage = CType(resources.GetObject("s2.BackgroundImage"), System.Drawing.Image)
        Me.s2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.s2.Dock = CType(resources.GetObject("s2.Dock"), System.Windows.Forms.DockStyle)
        Me.s2.Enabled = CType(resources.GetObject("s2.Enabled"), Boolean)
        Me.s2.Font = CType(resources.GetObject("s2.Font"), System.Drawing.Font)
        Me.s2.ForeColor = System.Drawing.Color.Magenta
        Me.s2.ImeMode = CType(resources.GetObject("s2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.s2.Location = CType(resources.GetObject("s2.Location"), System.Drawing.Point)
        Me.s2.MaxLength = CType(resources.GetObject("s2.MaxLength"), Integer)
        Me.s2.Multiline = CType(resources.GetObject("s2.Multiline"), Boolean)
        Me.s2.Name = "s2"
        Me.s2.PasswordChar = CType(resources.GetObject("s2.PasswordChar"), Char)
        Me.s2.ReadOnly = True
        Me.s2.RightToLeft = CType(resources.GetObject("s2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.s2.ScrollBars = CType(resources.GetObject("s2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.s2.Size = CType(resources.GetObject("s2.Size"), System.Drawing.Size)
        Me.s2.TabIndex = CType(resources.GetObject("s2.TabIndex"), Integer)
        Me.s2.Text = resources.GetString("s2.Text")
        Me.s2.TextAlign = CType(resources.GetObject("s2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.s2.Visible = CType(resources.GetObject("s2.Visible"), Boolean)
        Me.s2.WordWrap = CType(resources.GetObject("s2.WordWrap"), Boolean)
        '
        's1
        '
        Me.s1.AccessibleDescription = CType(resources.GetObject("s1.AccessibleDescription"), String)
        Me.s1.AccessibleName = CType(resources.GetObject("s1.AccessibleName"), String)
        Me.s1.Anchor = CType(resources.GetObject("s1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.s1.AutoSize = CType(resources.GetObject("s1.AutoSize"), Boolean)
        Me.s1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me.s1.BackgroundImage = CType(resources.GetObject("s1.BackgroundImage"), System.Drawing.Image)
        Me.s1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.s1.Dock = CType(resources.GetObject("s1.Dock"), System.Windows.Forms.DockStyle)
        Me.s1.Enabled = CType(resources.GetObject("s1.Enabled"), Boolean)
        Me.s1.Font = CType(resources.GetObject("s1.Font"), System.Drawing.Font)
        Me.s1.ForeColor = System.Drawing.Color.Magenta
        Me.s1.ImeMode = CType(resources.GetObject("s1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.s1.Location = CType(resources.GetObject("s1.Location"), System.Drawing.Point)
        Me.s1.MaxLength = CType(resources.GetObject("s1.MaxLength"), Integer)
        Me.s1.Multiline = CType(resources.GetObject("s1.Multiline"), Boolean)
        Me.s1.Name = "s1"
        Me.s1.PasswordChar = CType(resources.GetObject("s1.PasswordChar"), Char)
        Me.s1.ReadOnly = True
        Me.s1.RightToLeft = CType(resources.GetObject("s1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.s1.ScrollBars = CType(resources.GetObject("s1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.s1.Size = CType(resources.GetObject("s1.Size"), System.Drawing.Size)
        Me.s1.TabIndex = CType(resources.GetObject("s1.TabIndex"), Integer)
        Me.s1.Text = resources.GetString("s1.Text")
        Me.s1.TextAlign = CType(resources.GetObject("s1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.s1.Visible = CType(resources.GetObject("s1.Visible"), Boolean)
        Me.s1.WordWrap = CType(resources.GetObject("s1.WordWrap"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
        Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ForeColor = System.Drawing.Color.Red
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
        'Label2
        '
        Me.Label2.AccessibleDescription = CType(resources.GetObject("Label2.AccessibleDescription"), String)
        Me.Label2.AccessibleName = CType(resources.GetObject("Label2.AccessibleName"), String)
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.ForeColor = System.Drawing.Color.Red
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
        'Label3
        '
        Me.Label3.AccessibleDescription = CType(resources.GetObject("Label3.AccessibleDescription"), String)
        Me.Label3.AccessibleName = CType(resources.GetObject("Label3.AccessibleName"), String)
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.ForeColor = System.Drawing.Color.Red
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
        'Label4
        '
        Me.Label4.AccessibleDescription = CType(resources.GetObject("Label4.AccessibleDescription"), String)
        Me.Label4.AccessibleName = CType(resources.GetObject("Label4.AccessibleName"), String)
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'h1
        '
        Me.h1.AccessibleDescription = CType(resources.GetObject("h1.AccessibleDescription"), String)
        Me.h1.AccessibleName = CType(resources.GetObject("h1.AccessibleName"), String)
        Me.h1.Anchor = CType(resources.GetObject("h1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.h1.AutoSize = CType(resources.GetObject("h1.AutoSize"), Boolean)
        Me.h1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(192, Byte))
        Me.h1.BackgroundImage = CType(resources.GetObject("h1.BackgroundImage"), System.Drawing.Image)
        Me.h1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.h1.Dock = CType(resources.GetObject("h1.Dock"), System.Windows.Forms.DockStyle)
        Me.h1.Enabled = CType(resources.GetObject("h1.Enabled"), Boolean)
        Me.h1.Font = CType(resources.GetObject("h1.Font"), System.Drawing.Font)
        Me.h1.ForeColor = System.Drawing.Color.Red
        Me.h1.ImeMode = CType(resources.GetObject("h1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.h1.Location = CType(resources.GetObject("h1.Location"), System.Drawing.Point)
        Me.h1.MaxLength = CType(resources.GetObject("h1.MaxLength"), Integer)
        Me.h1.Multiline = CType(resources.GetObject("h1.Multiline"), Boolean)
        Me.h1.Name = "h1"
        Me.h1.PasswordChar = CType(resources.GetObject("h1.PasswordChar"), Char)
        Me.h1.ReadOnly = True
        Me.h1.RightToLeft = CType(resources.GetObject("h1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.h1.ScrollBars = CType(resources.GetObject("h1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.h1.Size = CType(resources.GetObject("h1.Size"), System.Drawing.Size)
        Me.h1.TabIndex = CType(resources.GetObject("h1.TabIndex"), Integer)
        Me.h1.Text = resources.GetString("h1.Text")
        Me.h1.TextAlign = CType(resources.GetObject("h1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.h1.Visible = CType(resources.GetObject("h1.Visible"), Boolean)
        Me.h1.WordWrap = CType(resources.GetObject("h1.WordWrap"), Boolean)
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = CType(resources.GetObject("Button2.AccessibleDescription"), String)
        Me.Button2.AccessibleName = CType(resources.GetObject("Button2.AccessibleName"), String)
        Me.Button2.Anchor = CType(resources.GetObject("Button2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.Dock = CType(resources.GetObject("Button2.Dock"), System.Windows.Forms.DockStyle)
        Me.Button2.Enabled = CType(resources.GetObject("Button2.Enabled"), Boolean)
        Me.Button2.FlatStyle = CType(resources.GetObject("Button2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button2.Font = CType(resources.GetObject("Button2.Font"), System.Drawing.Font)
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = CType(resources.GetObject("Button2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button2.ImageIndex = CType(resources.GetObject("Button2.ImageIndex"), Integer)
        Me.Button2.ImeMode = CType(resources.GetObject("Button2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button2.Location = CType(resources.GetObject("Button2.Location"), System.Drawing.Point)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = CType(resources.GetObject("Button2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button2.Size = CType(resources.GetObject("Button2.Size"), System.Drawing.Size)
        Me.Button2.TabIndex = CType(resources.GetObject("Button2.TabIndex"), Integer)
        Me.Button2.Text = resources.GetString("Button2.Text")
        Me.Button2.TextAlign = CType(resources.GetObject("Button2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button2.Visible = CType(resources.GetObject("Button2.Visible"), Boolean)
        '
        'form1
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.AllowDrop = True
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScale = False
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CausesValidation = False
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button2, Me.h1, Me.Label4, Me.Label3, Me.Label2, Me.Label1, Me.s7, Me.s6, Me.s5, Me.s4, Me.s3, Me.s2, Me.s1, Me.d7, Me.d6, Me.d5, Me.d4, Me.d3, Me.d2, Me.d1, Me.T7, Me.t6, Me.t5, Me.t4, Me.t3, Me.t2, Me.t1, Me.Button1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "form1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TopMost = True
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents s5 As System.Windows.Forms.TextBox
    Friend WithEvents s6 As System.Windows.Forms.TextBox
    Friend WithEvents s4 As System.Windows.Forms.TextBox
    Friend WithEvents s3 As System.Windows.Forms.TextBox
    Friend WithEvents s2 As System.Windows.Forms.TextBox
    Friend WithEvents s1 As System.Windows.Forms.TextBox
    Friend WithEvents s7 As System.Windows.Forms.TextBox
    Friend WithEvents h1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents d1 As System.Windows.Forms.TextBox
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents d6 As System.Windows.Forms.TextBox
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents d2 As System.Windows.Forms.TextBox
    Friend WithEvents t5 As System.Windows.Forms.TextBox
    Friend WithEvents t6 As System.Windows.Forms.TextBox
    Friend WithEvents T7 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents d3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents d4 As System.Windows.Forms.TextBox
    Friend WithEvents d7 As System.Windows.Forms.TextBox
    Friend WithEvents d5 As System.Windows.Forms.TextBox

End Class
