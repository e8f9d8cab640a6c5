Partial Class Form1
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

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuOprog As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.mnuOprog = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOprog, Me.MenuItem1})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuOprog
        '
        Me.mnuOprog.Enabled = CType(resources.GetObject("mnuOprog.Enabled"), Boolean)
        Me.mnuOprog.Index = 0
        Me.mnuOprog.Shortcut = CType(resources.GetObject("mnuOprog.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuOprog.ShowShortcut = CType(resources.GetObject("mnuOprog.ShowShortcut"), Boolean)
        Me.mnuOprog.Text = resources.GetString("mnuOprog.Text")
        Me.mnuOprog.Visible = CType(resources.GetObject("mnuOprog.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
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
        'ComboBox1
        '
        Me.ComboBox1.AccessibleDescription = CType(resources.GetObject("ComboBox1.AccessibleDescription"), String)
        Me.ComboBox1.AccessibleName = CType(resources.GetObject("ComboBox1.AccessibleName"), String)
        Me.ComboBox1.Anchor = CType(resources.GetObject("ComboBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.BackgroundImage = CType(resources.GetObject("ComboBox1.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox1.Dock = CType(resources.GetObject("ComboBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox1.Enabled = CType(resources.GetObject("ComboBox1.Enabled"), Boolean)
        Me.ComboBox1.Font = CType(resources.GetObject("ComboBox1.Font"), System.Drawing.Font)
        Me.ComboBox1.ImeMode = CType(resources.GetObject("ComboBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox1.IntegralHeight = CType(resources.GetObject("ComboBox1.IntegralHeight"), Boolean)
        Me.ComboBox1.ItemHeight = CType(resources.GetObject("ComboBox1.ItemHeight"), Integer)
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items.Items"), resources.GetString("ComboBox1.Items.Items1"), resources.GetString("ComboBox1.Items.Items2"), resources.GetString("ComboBox1.Items.Items3"), resources.GetString("ComboBox1.Items.Items4"), resources.GetString("ComboBox1.Items.Items5"), resources.GetString("ComboBox1.Items.Items6"), resources.GetString("ComboBox1.Items.Items7"), resources.GetString("ComboBox1.Items.Items8"), resources.GetString("ComboBox1.Items.Items9"), resources.GetString("ComboBox1.Items.Items10"), resources.GetString("ComboBox1.Items.Items11"), resources.GetString("ComboBox1.Items.Items12"), resources.GetString("ComboBox1.Items.Items13"), resources.GetString("ComboBox1.Items.Items14"), resources.GetString("ComboBox1.Items.Items15"), resources.GetString("ComboBox1.Items.Items16"), resources.GetString("ComboBox1.Items.Items17"), resources.GetString("ComboBox1.Items.Items18"), resources.GetString("ComboBox1.Items.Items19"), resources.GetString("ComboBox1.Items.Items20"), resources.GetString("ComboBox1.Items.Items21"), resources.GetString("ComboBox1.Items.Items22"), resources.GetString("ComboBox1.Items.Items23"), resources.GetString("ComboBox1.Items.Items24"), resources.GetString("ComboBox1.Items.Items25"), resources.GetString("ComboBox1.Items.Items26"), resources.GetString("ComboBox1.Items.Items27"), resources.GetString("ComboBox1.Items.Items28"), resources.GetString("ComboBox1.Items.Items29"), resources.GetString("ComboBox1.Items.Items30"), resources.GetString("ComboBox1.Items.Items31"), resources.GetString("ComboBox1.Items.Items32"), resources.GetString("ComboBox1.Items.Items33"), resources.GetString("ComboBox1.Items.Items34"), resources.GetString("ComboBox1.Items.Items35"), resources.GetString("ComboBox1.Items.Items36"), resources.GetString("ComboBox1.Items.Items37"), resources.GetString("ComboBox1.Items.Items38"), resources.GetString("ComboBox1.Items.Items39"), resources.GetString("ComboBox1.Items.Items40"), resources.GetString("ComboBox1.Items.Items41"), resources.GetString("ComboBox1.Items.Items42"), resources.GetString("ComboBox1.Items.Items43"), resources.GetString("ComboBox1.Items.Items44"), resources.GetString("ComboBox1.Items.Items45"), resources.GetString("ComboBox1.Items.Items46"), resources.GetString("ComboBox1.Items.Items47"), resources.GetString("ComboBox1.Items.Items48")})
        Me.ComboBox1.Location = CType(resources.GetObject("ComboBox1.Location"), System.Drawing.Point)
        Me.ComboBox1.MaxDropDownItems = CType(resources.GetObject("ComboBox1.MaxDropDownItems"), Integer)
        Me.ComboBox1.MaxLength = CType(resources.GetObject("ComboBox1.MaxLength"), Integer)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = CType(resources.GetObject("ComboBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox1.Size = CType(resources.GetObject("ComboBox1.Size"), System.Drawing.Size)
        Me.ComboBox1.TabIndex = CType(resources.GetObject("ComboBox1.TabIndex"), Integer)
        Me.ComboBox1.Text = resources.GetString("ComboBox1.Text")
        Me.ComboBox1.Visible = CType(resources.GetObject("ComboBox1.Visible"), Boolean)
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
        'ComboBox2
        '
        Me.ComboBox2.AccessibleDescription = CType(resources.GetObject("ComboBox2.AccessibleDescription"), String)
        Me.ComboBox2.AccessibleName = CType(resources.GetObject("ComboBox2.AccessibleName"), String)
        Me.ComboBox2.Anchor = CType(resources.GetObject("ComboBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2.BackgroundImage = CType(resources.GetObject("ComboBox2.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox2.Dock = CType(resources.GetObject("ComboBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox2.Enabled = CType(resources.GetObject("ComboBox2.Enabled"), Boolean)
        Me.ComboBox2.Font = CType(resources.GetObject("ComboBox2.Font"), System.Drawing.Font)
        Me.ComboBox2.ImeMode = CType(resources.GetObject("ComboBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox2.IntegralHeight = CType(resources.GetObject("ComboBox2.IntegralHeight"), Boolean)
        Me.ComboBox2.ItemHeight = CType(resources.GetObject("ComboBox2.ItemHeight"), Integer)
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items.Items"), resources.GetString("ComboBox2.Items.Items1"), resources.GetString("ComboBox2.Items.Items2"), resources.GetString("ComboBox2.Items.Items3"), resources.GetString("ComboBox2.Items.Items4"), resources.GetString("ComboBox2.Items.Items5"), resources.GetString("ComboBox2.Items.Items6"), resources.GetString("ComboBox2.Items.Items7"), resources.GetString("ComboBox2.Items.Items8"), resources.GetString("ComboBox2.Items.Items9"), resources.GetString("ComboBox2.Items.Items10"), resources.GetString("ComboBox2.Items.Items11")})
        Me.ComboBox2.Location = CType(resources.GetObject("ComboBox2.Location"), System.Drawing.Point)
        Me.ComboBox2.MaxDropDownItems = CType(resources.GetObject("ComboBox2.MaxDropDownItems"), Integer)
        Me.ComboBox2.MaxLength = CType(resources.GetObject("ComboBox2.MaxLength"), Integer)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = CType(resources.GetObject("ComboBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox2.Size = CType(resources.GetObject("ComboBox2.Size"), System.Drawing.Size)
        Me.ComboBox2.TabIndex = CType(resources.GetObject("ComboBox2.TabIndex"), Integer)
        Me.ComboBox2.Text = resources.GetString("ComboBox2.Text")
        Me.ComboBox2.Visible = CType(resources.GetObject("ComboBox2.Visible"), Boolean)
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
        'ComboBox3
        '
        Me.ComboBox3.AccessibleDescription = CType(resources.GetObject("ComboBox3.AccessibleDescription"), String)
        Me.ComboBox3.AccessibleName = CType(resources.GetObject("ComboBox3.AccessibleName"), String)
        Me.ComboBox3.Anchor = CType(resources.GetObject("ComboBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox3.BackgroundImage = CType(resources.GetObject("ComboBox3.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox3.Dock = CType(resources.GetObject("ComboBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox3.Enabled = CType(resources.GetObject("ComboBox3.Enabled"), Boolean)
        Me.ComboBox3.Font = CType(resources.GetObject("ComboBox3.Font"), System.Drawing.Font)
        Me.ComboBox3.ImeMode = CType(resources.GetObject("ComboBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox3.IntegralHeight = CType(resources.GetObject("ComboBox3.IntegralHeight"), Boolean)
        Me.ComboBox3.ItemHeight = CType(resources.GetObject("ComboBox3.ItemHeight"), Integer)
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items.Items"), resources.GetString("ComboBox3.Items.Items1"), resources.GetString("ComboBox3.Items.Items2"), resources.GetString("ComboBox3.Items.Items3"), resources.GetString("ComboBox3.Items.Items4"), resources.GetString("ComboBox3.Items.Items5"), resources.GetString("ComboBox3.Items.Items6"), resources.GetString("ComboBox3.Items.Items7"), resources.GetString("ComboBox3.Items.Items8"), resources.GetString("ComboBox3.Items.Items9"), resources.GetString("ComboBox3.Items.Items10"), resources.GetString("ComboBox3.Items.Items11"), resources.GetString("ComboBox3.Items.Items12"), resources.GetString("ComboBox3.Items.Items13"), resources.GetString("ComboBox3.Items.Items14"), resources.GetString("ComboBox3.Items.Items15"), resources.GetString("ComboBox3.Items.Items16"), resources.GetString("ComboBox3.Items.Items17"), resources.GetString("ComboBox3.Items.Items18"), resources.GetString("ComboBox3.Items.Items19"), resources.GetString("ComboBox3.Items.Items20"), resources.GetString("ComboBox3.Items.Items21"), resources.GetString("ComboBox3.Items.Items22"), resources.GetString("ComboBox3.Items.Items23"), resources.GetString("ComboBox3.Items.Items24"), resources.GetString("ComboBox3.Items.Items25"), resources.GetString("ComboBox3.Items.Items26"), resources.GetString("ComboBox3.Items.Items27"), resources.GetString("ComboBox3.Items.Items28"), resources.GetString("ComboBox3.Items.Items29"), resources.GetString("ComboBox3.Items.Items30"), resources.GetString("ComboBox3.Items.Items31"), resources.GetString("ComboBox3.Items.Items32"), resources.GetString("ComboBox3.Items.Items33"), resources.GetString("ComboBox3.Items.Items34"), resources.GetString("ComboBox3.Items.Items35"), resources.GetString("ComboBox3.Items.Items36"), resources.GetString("ComboBox3.Items.Items37"), resources.GetString("ComboBox3.Items.Items38"), resources.GetString("ComboBox3.Items.Items39"), resources.GetString("ComboBox3.Items.Items40"), resources.GetString("ComboBox3.Items.Items41"), resources.GetString("ComboBox3.Items.Items42"), resources.GetString("ComboBox3.Items.Items43"), resources.GetString("ComboBox3.Items.Items44"), resources.GetString("ComboBox3.Items.Items45"), resources.GetString("ComboBox3.Items.Items46"), resources.GetString("ComboBox3.Items.Items47"), resources.GetString("ComboBox3.Items.Items48"), resources.GetString("ComboBox3.Items.Items49"), resources.GetString("ComboBox3.Items.Items50"), resources.GetString("ComboBox3.Items.Items51"), resources.GetString("ComboBox3.Items.Items52"), resources.GetString("ComboBox3.Items.Items53"), resources.GetString("ComboBox3.Items.Items54"), resources.GetString("ComboBox3.Items.Items55"), resources.GetString("ComboBox3.Items.Items56"), resources.GetString("ComboBox3.Items.Items57"), resources.GetString("ComboBox3.Items.Items58"), resources.GetString("ComboBox3.Items.Items59"), resources.GetString("ComboBox3.Items.Items60"), resources.GetString("ComboBox3.Items.Items61"), resources.GetString("ComboBox3.Items.Items62"), resources.GetString("ComboBox3.Items.Items63"), resources.GetString("ComboBox3.Items.Items64"), resources.GetString("ComboBox3.Items.Items65"), resources.GetString("ComboBox3.Items.Items66"), resources.GetString("ComboBox3.Items.Items67"), resources.GetString("ComboBox3.Items.Items68"), resources.GetString("ComboBox3.Items.Items69"), resources.GetString("ComboBox3.Items.Items70"), resources.GetString("ComboBox3.Items.Items71"), resources.GetString("ComboBox3.Items.Items72"), resources.GetString("ComboBox3.Items.Items73"), resources.GetString("ComboBox3.Items.Items74"), resources.GetString("ComboBox3.Items.Items75"), resources.GetString("ComboBox3.Items.Items76"), resources.GetString("ComboBox3.Items.Items77"), resources.GetString("ComboBox3.Items.Items78"), resources.GetString("ComboBox3.Items.Items79"), resources.GetString("ComboBox3.Items.Items80"), resources.GetString("ComboBox3.Items.Items81"), resources.GetString("ComboBox3.Items.Items82"), resources.GetString("ComboBox3.Items.Items83"), resources.GetString("ComboBox3.Items.Items84"), resources.GetString("ComboBox3.Items.Items85"), resources.GetString("ComboBox3.Items.Items86"), resources.GetString("ComboBox3.Items.Items87"), resources.GetString("ComboBox3.Items.Items88"), resources.GetString("ComboBox3.Items.Items89"), resources.GetString("ComboBox3.Items.Items90"), resources.GetString("ComboBox3.Items.Items91"), resources.GetString("ComboBox3.Items.Items92"), resources.GetString("ComboBox3.Items.Items93"), resources.GetString("ComboBox3.Items.Items94"), resources.GetString("ComboBox3.Items.Items95"), resources.GetString("ComboBox3.Items.Items96"), resources.GetString("ComboBox3.Items.Items97"), resources.GetString("ComboBox3.Items.Items98"), resources.GetString("ComboBox3.Items.Items99"), resources.GetString("ComboBox3.Items.Items100"), resources.GetString("ComboBox3.Items.Items101"), resources.GetString("ComboBox3.Items.Items102"), resources.GetString("ComboBox3.Items.Items103"), resources.GetString("ComboBox3.Items.Items104"), resources.GetString("ComboBox3.Items.Items105"), resources.GetString("ComboBox3.Items.Items106"), resources.GetString("ComboBox3.Items.Items107"), resources.GetString("ComboBox3.Items.Items108"), resources.GetString("ComboBox3.Items.Items109"), resources.GetString("ComboBox3.Items.Items110"), resources.GetString("ComboBox3.Items.Items111"), resources.GetString("ComboBox3.Items.Items112"), resources.GetString("ComboBox3.Items.Items113"), resources.GetString("ComboBox3.Items.Items114"), resources.GetString("ComboBox3.Items.Items115"), resources.GetString("ComboBox3.Items.Items116"), resources.GetString("ComboBox3.Items.Items117"), resources.GetString("ComboBox3.Items.Items118"), resources.GetString("ComboBox3.Items.Items119"), resources.GetString("ComboBox3.Items.Items120"), resources.GetString("ComboBox3.Items.Items121"), resources.GetString("ComboBox3.Items.Items122"), resources.GetString("ComboBox3.Items.Items123"), resources.GetString("ComboBox3.Items.Items124"), resources.GetString("ComboBox3.Items.Items125"), resources.GetString("ComboBox3.Items.Items126"), resources.GetString("ComboBox3.Items.Items127"), resources.GetString("ComboBox3.Items.Items128"), resources.GetString("ComboBox3.Items.Items129"), resources.GetString("ComboBox3.Items.Items130"), resources.GetString("ComboBox3.Items.Items131"), resources.GetString("ComboBox3.Items.Items132"), resources.GetString("ComboBox3.Items.Items133"), resources.GetString("ComboBox3.Items.Items134"), resources.GetString("ComboBox3.Items.Items135"), resources.GetString("ComboBox3.Items.Items136"), resources.GetString("ComboBox3.Items.Items137"), resources.GetString("ComboBox3.Items.Items138"), resources.GetString("ComboBox3.Items.Items139"), resources.GetString("ComboBox3.Items.Items140"), resources.GetString("ComboBox3.Items.Items141"), resources.GetString("ComboBox3.Items.Items142"), resources.GetString("ComboBox3.Items.Items143"), resources.GetString("ComboBox3.Items.Items144"), resources.GetString("ComboBox3.Items.Items145"), resources.GetString("ComboBox3.Items.Items146"), resources.GetString("ComboBox3.Items.Items147"), resources.GetString("ComboBox3.Items.Items148"), resources.GetString("ComboBox3.Items.Items149"), resources.GetString("ComboBox3.Items.Items150"), resources.GetString("ComboBox3.Items.Items151"), resources.GetString("ComboBox3.Items.Items152"), resources.GetString("ComboBox3.Items.Items153")})
        Me.ComboBox3.Location = CType(resources.GetObject("ComboBox3.Location"), System.Drawing.Point)
        Me.ComboBox3.MaxDropDownItems = CType(resources.GetObject("ComboBox3.MaxDropDownItems"), Integer)
        Me.ComboBox3.MaxLength = CType(resources.GetObject("ComboBox3.MaxLength"), Integer)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.RightToLeft = CType(resources.GetObject("ComboBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox3.Size = CType(resources.GetObject("ComboBox3.Size"), System.Drawing.Size)
        Me.ComboBox3.TabIndex = CType(resources.GetObject("ComboBox3.TabIndex"), Integer)
        Me.ComboBox3.Text = resources.GetString("ComboBox3.Text")
        Me.ComboBox3.Visible = CType(resources.GetObject("ComboBox3.Visible"), Boolean)
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = CType(resources.GetObject("Panel1.AccessibleDescription"), String)
        Me.Panel1.AccessibleName = CType(resources.GetObject("Panel1.AccessibleName"), String)
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = CType(resources.GetObject("TextBox1.AccessibleDescription"), String)
        Me.TextBox1.AccessibleName = CType(resources.GetObject("TextBox1.AccessibleName"), String)
        Me.TextBox1.Anchor = CType(resources.GetObject("TextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.AutoSize = CType(resources.GetObject("TextBox1.AutoSize"), Boolean)
        Me.TextBox1.BackgroundImage = CType(resources.GetObject("TextBox1.BackgroundImage"), System.Drawing.Image)
        Me.TextBox1.Dock = CType(resources.GetObject("TextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox1.Enabled = CType(resources.GetObject("TextBox1.Enabled"), Boolean)
        Me.TextBox1.Font = CType(resources.GetObject("TextBox1.Font"), System.Drawing.Font)
        Me.TextBox1.ImeMode = CType(resources.GetObject("TextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox1.Location = CType(resources.GetObject("TextBox1.Location"), System.Drawing.Point)
        Me.TextBox1.MaxLength = CType(resources.GetObject("TextBox1.MaxLength"), Integer)
        Me.TextBox1.Multiline = CType(resources.GetObject("TextBox1.Multiline"), Boolean)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = CType(resources.GetObject("TextBox1.PasswordChar"), Char)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = CType(resources.GetObject("TextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox1.ScrollBars = CType(resources.GetObject("TextBox1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox1.Size = CType(resources.GetObject("TextBox1.Size"), System.Drawing.Size)
        Me.TextBox1.TabIndex = CType(resources.GetObject("TextBox1.TabIndex"), Integer)
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = CType(resources.GetObject("TextBox1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox1.Visible = CType(resources.GetObject("TextBox1.Visible"), Boolean)
        Me.TextBox1.WordWrap = CType(resources.GetObject("TextBox1.WordWrap"), Boolean)
        '
        'Form1
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1, Me.Panel1, Me.ComboBox3, Me.Label3, Me.ComboBox2, Me.Label2, Me.ComboBox1, Me.Label1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Form1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
