<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesktopBackground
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDesktopBackground))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSesameStreetbeach = New System.Windows.Forms.Button()
        Me.btnSesameStreetGroup = New System.Windows.Forms.Button()
        Me.btngroverducks = New System.Windows.Forms.Button()
        Me.btnSesameStreetMural = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnbert = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnelmobed = New System.Windows.Forms.Button()
        Me.btnelmocowboy = New System.Windows.Forms.Button()
        Me.btnSnuffy2 = New System.Windows.Forms.Button()
        Me.btnSnuffySafari = New System.Windows.Forms.Button()
        Me.btnzoe = New System.Windows.Forms.Button()
        Me.btnsesamestreetgang = New System.Windows.Forms.Button()
        Me.btnbigbird = New System.Windows.Forms.Button()
        Me.btncookiemonster = New System.Windows.Forms.Button()
        Me.btnelmodice = New System.Windows.Forms.Button()
        Me.btnelmoball = New System.Windows.Forms.Button()
        Me.btngrover = New System.Windows.Forms.Button()
        Me.btnsesamestreetbertandernie = New System.Windows.Forms.Button()
        Me.btngrouch = New System.Windows.Forms.Button()
        Me.btnsesamestreet = New System.Windows.Forms.Button()
        Me.btnworkshop = New System.Windows.Forms.Button()
        Me.btnelmoandsupergrover = New System.Windows.Forms.Button()
        Me.btnsesamegroup = New System.Windows.Forms.Button()
        Me.btngrover1 = New System.Windows.Forms.Button()
        Me.btnelmoparty = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(652, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutKidsMivoBexNFLEditionToolStripMenuItem, Me.KidsMivoBexWebsiteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutKidsMivoBexNFLEditionToolStripMenuItem
        '
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem.Name = "AboutKidsMivoBexNFLEditionToolStripMenuItem"
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem.Text = "About Kids MivoBex Sesame Street Edition"
        '
        'KidsMivoBexWebsiteToolStripMenuItem
        '
        Me.KidsMivoBexWebsiteToolStripMenuItem.Name = "KidsMivoBexWebsiteToolStripMenuItem"
        Me.KidsMivoBexWebsiteToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.KidsMivoBexWebsiteToolStripMenuItem.Text = "Kids MivoBex &Website"
        '
        'btnSesameStreetbeach
        '
        Me.btnSesameStreetbeach.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSesameStreetbeach.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSesameStreetbeach.Image = CType(resources.GetObject("btnSesameStreetbeach.Image"), System.Drawing.Image)
        Me.btnSesameStreetbeach.Location = New System.Drawing.Point(348, 265)
        Me.btnSesameStreetbeach.Name = "btnSesameStreetbeach"
        Me.btnSesameStreetbeach.Size = New System.Drawing.Size(115, 40)
        Me.btnSesameStreetbeach.TabIndex = 50
        Me.btnSesameStreetbeach.UseVisualStyleBackColor = True
        '
        'btnSesameStreetGroup
        '
        Me.btnSesameStreetGroup.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSesameStreetGroup.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSesameStreetGroup.Image = CType(resources.GetObject("btnSesameStreetGroup.Image"), System.Drawing.Image)
        Me.btnSesameStreetGroup.Location = New System.Drawing.Point(515, 29)
        Me.btnSesameStreetGroup.Name = "btnSesameStreetGroup"
        Me.btnSesameStreetGroup.Size = New System.Drawing.Size(115, 40)
        Me.btnSesameStreetGroup.TabIndex = 27
        Me.btnSesameStreetGroup.UseVisualStyleBackColor = True
        '
        'btngroverducks
        '
        Me.btngroverducks.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngroverducks.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btngroverducks.Image = CType(resources.GetObject("btngroverducks.Image"), System.Drawing.Image)
        Me.btngroverducks.Location = New System.Drawing.Point(348, 29)
        Me.btngroverducks.Name = "btngroverducks"
        Me.btngroverducks.Size = New System.Drawing.Size(115, 40)
        Me.btngroverducks.TabIndex = 26
        Me.btngroverducks.UseVisualStyleBackColor = True
        '
        'btnSesameStreetMural
        '
        Me.btnSesameStreetMural.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSesameStreetMural.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSesameStreetMural.Image = CType(resources.GetObject("btnSesameStreetMural.Image"), System.Drawing.Image)
        Me.btnSesameStreetMural.Location = New System.Drawing.Point(515, 88)
        Me.btnSesameStreetMural.Name = "btnSesameStreetMural"
        Me.btnSesameStreetMural.Size = New System.Drawing.Size(115, 40)
        Me.btnSesameStreetMural.TabIndex = 31
        Me.btnSesameStreetMural.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnbert)
        Me.GroupBox1.Controls.Add(Me.btnSesameStreetbeach)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.btnSesameStreetGroup)
        Me.GroupBox1.Controls.Add(Me.btngroverducks)
        Me.GroupBox1.Controls.Add(Me.btnSesameStreetMural)
        Me.GroupBox1.Controls.Add(Me.btnelmobed)
        Me.GroupBox1.Controls.Add(Me.btnelmocowboy)
        Me.GroupBox1.Controls.Add(Me.btnSnuffy2)
        Me.GroupBox1.Controls.Add(Me.btnSnuffySafari)
        Me.GroupBox1.Controls.Add(Me.btnzoe)
        Me.GroupBox1.Controls.Add(Me.btnsesamestreetgang)
        Me.GroupBox1.Controls.Add(Me.btnbigbird)
        Me.GroupBox1.Controls.Add(Me.btncookiemonster)
        Me.GroupBox1.Controls.Add(Me.btnelmodice)
        Me.GroupBox1.Controls.Add(Me.btnelmoball)
        Me.GroupBox1.Controls.Add(Me.btngrover)
        Me.GroupBox1.Controls.Add(Me.btnsesamestreetbertandernie)
        Me.GroupBox1.Controls.Add(Me.btngrouch)
        Me.GroupBox1.Controls.Add(Me.btnsesamestreet)
        Me.GroupBox1.Controls.Add(Me.btnworkshop)
        Me.GroupBox1.Controls.Add(Me.btnelmoandsupergrover)
        Me.GroupBox1.Controls.Add(Me.btnsesamegroup)
        Me.GroupBox1.Controls.Add(Me.btngrover1)
        Me.GroupBox1.Controls.Add(Me.btnelmoparty)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 380)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Background - Click on picture button to update your Desktop Background"
        '
        'btnbert
        '
        Me.btnbert.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbert.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnbert.Image = CType(resources.GetObject("btnbert.Image"), System.Drawing.Image)
        Me.btnbert.Location = New System.Drawing.Point(14, 29)
        Me.btnbert.Name = "btnbert"
        Me.btnbert.Size = New System.Drawing.Size(115, 40)
        Me.btnbert.TabIndex = 51
        Me.btnbert.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(0, 386)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(644, 58)
        Me.GroupBox3.TabIndex = 49
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(0, 401)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 49)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'btnelmobed
        '
        Me.btnelmobed.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmobed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnelmobed.Image = CType(resources.GetObject("btnelmobed.Image"), System.Drawing.Image)
        Me.btnelmobed.Location = New System.Drawing.Point(181, 29)
        Me.btnelmobed.Name = "btnelmobed"
        Me.btnelmobed.Size = New System.Drawing.Size(115, 40)
        Me.btnelmobed.TabIndex = 25
        Me.btnelmobed.UseVisualStyleBackColor = True
        '
        'btnelmocowboy
        '
        Me.btnelmocowboy.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmocowboy.Image = CType(resources.GetObject("btnelmocowboy.Image"), System.Drawing.Image)
        Me.btnelmocowboy.Location = New System.Drawing.Point(181, 88)
        Me.btnelmocowboy.Name = "btnelmocowboy"
        Me.btnelmocowboy.Size = New System.Drawing.Size(115, 40)
        Me.btnelmocowboy.TabIndex = 29
        Me.btnelmocowboy.UseVisualStyleBackColor = True
        '
        'btnSnuffy2
        '
        Me.btnSnuffy2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSnuffy2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSnuffy2.Image = CType(resources.GetObject("btnSnuffy2.Image"), System.Drawing.Image)
        Me.btnSnuffy2.Location = New System.Drawing.Point(515, 147)
        Me.btnSnuffy2.Name = "btnSnuffy2"
        Me.btnSnuffy2.Size = New System.Drawing.Size(115, 40)
        Me.btnSnuffy2.TabIndex = 35
        Me.btnSnuffy2.UseVisualStyleBackColor = True
        '
        'btnSnuffySafari
        '
        Me.btnSnuffySafari.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSnuffySafari.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSnuffySafari.Image = CType(resources.GetObject("btnSnuffySafari.Image"), System.Drawing.Image)
        Me.btnSnuffySafari.Location = New System.Drawing.Point(515, 206)
        Me.btnSnuffySafari.Name = "btnSnuffySafari"
        Me.btnSnuffySafari.Size = New System.Drawing.Size(115, 40)
        Me.btnSnuffySafari.TabIndex = 39
        Me.btnSnuffySafari.UseVisualStyleBackColor = True
        '
        'btnzoe
        '
        Me.btnzoe.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnzoe.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnzoe.Image = CType(resources.GetObject("btnzoe.Image"), System.Drawing.Image)
        Me.btnzoe.Location = New System.Drawing.Point(515, 324)
        Me.btnzoe.Name = "btnzoe"
        Me.btnzoe.Size = New System.Drawing.Size(115, 40)
        Me.btnzoe.TabIndex = 47
        Me.btnzoe.UseVisualStyleBackColor = True
        '
        'btnsesamestreetgang
        '
        Me.btnsesamestreetgang.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsesamestreetgang.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsesamestreetgang.Image = CType(resources.GetObject("btnsesamestreetgang.Image"), System.Drawing.Image)
        Me.btnsesamestreetgang.Location = New System.Drawing.Point(348, 324)
        Me.btnsesamestreetgang.Name = "btnsesamestreetgang"
        Me.btnsesamestreetgang.Size = New System.Drawing.Size(115, 40)
        Me.btnsesamestreetgang.TabIndex = 46
        Me.btnsesamestreetgang.UseVisualStyleBackColor = True
        '
        'btnbigbird
        '
        Me.btnbigbird.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbigbird.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnbigbird.Image = CType(resources.GetObject("btnbigbird.Image"), System.Drawing.Image)
        Me.btnbigbird.Location = New System.Drawing.Point(14, 88)
        Me.btnbigbird.Name = "btnbigbird"
        Me.btnbigbird.Size = New System.Drawing.Size(115, 40)
        Me.btnbigbird.TabIndex = 28
        Me.btnbigbird.UseVisualStyleBackColor = True
        '
        'btncookiemonster
        '
        Me.btncookiemonster.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncookiemonster.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btncookiemonster.Image = CType(resources.GetObject("btncookiemonster.Image"), System.Drawing.Image)
        Me.btncookiemonster.Location = New System.Drawing.Point(14, 147)
        Me.btncookiemonster.Name = "btncookiemonster"
        Me.btncookiemonster.Size = New System.Drawing.Size(115, 40)
        Me.btncookiemonster.TabIndex = 32
        Me.btncookiemonster.UseVisualStyleBackColor = True
        '
        'btnelmodice
        '
        Me.btnelmodice.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmodice.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnelmodice.Image = CType(resources.GetObject("btnelmodice.Image"), System.Drawing.Image)
        Me.btnelmodice.Location = New System.Drawing.Point(14, 206)
        Me.btnelmodice.Name = "btnelmodice"
        Me.btnelmodice.Size = New System.Drawing.Size(115, 40)
        Me.btnelmodice.TabIndex = 36
        Me.btnelmodice.UseVisualStyleBackColor = True
        '
        'btnelmoball
        '
        Me.btnelmoball.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmoball.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnelmoball.Image = CType(resources.GetObject("btnelmoball.Image"), System.Drawing.Image)
        Me.btnelmoball.Location = New System.Drawing.Point(14, 324)
        Me.btnelmoball.Name = "btnelmoball"
        Me.btnelmoball.Size = New System.Drawing.Size(115, 40)
        Me.btnelmoball.TabIndex = 44
        Me.btnelmoball.UseVisualStyleBackColor = True
        '
        'btngrover
        '
        Me.btngrover.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngrover.Image = CType(resources.GetObject("btngrover.Image"), System.Drawing.Image)
        Me.btngrover.Location = New System.Drawing.Point(181, 324)
        Me.btngrover.Name = "btngrover"
        Me.btngrover.Size = New System.Drawing.Size(115, 40)
        Me.btngrover.TabIndex = 45
        Me.btngrover.UseVisualStyleBackColor = True
        '
        'btnsesamestreetbertandernie
        '
        Me.btnsesamestreetbertandernie.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsesamestreetbertandernie.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsesamestreetbertandernie.Image = CType(resources.GetObject("btnsesamestreetbertandernie.Image"), System.Drawing.Image)
        Me.btnsesamestreetbertandernie.Location = New System.Drawing.Point(348, 92)
        Me.btnsesamestreetbertandernie.Name = "btnsesamestreetbertandernie"
        Me.btnsesamestreetbertandernie.Size = New System.Drawing.Size(115, 40)
        Me.btnsesamestreetbertandernie.TabIndex = 30
        Me.btnsesamestreetbertandernie.UseVisualStyleBackColor = True
        '
        'btngrouch
        '
        Me.btngrouch.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngrouch.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btngrouch.Image = CType(resources.GetObject("btngrouch.Image"), System.Drawing.Image)
        Me.btngrouch.Location = New System.Drawing.Point(181, 206)
        Me.btngrouch.Name = "btngrouch"
        Me.btngrouch.Size = New System.Drawing.Size(115, 40)
        Me.btngrouch.TabIndex = 37
        Me.btngrouch.UseVisualStyleBackColor = True
        '
        'btnsesamestreet
        '
        Me.btnsesamestreet.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsesamestreet.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsesamestreet.Image = CType(resources.GetObject("btnsesamestreet.Image"), System.Drawing.Image)
        Me.btnsesamestreet.Location = New System.Drawing.Point(348, 206)
        Me.btnsesamestreet.Name = "btnsesamestreet"
        Me.btnsesamestreet.Size = New System.Drawing.Size(115, 40)
        Me.btnsesamestreet.TabIndex = 38
        Me.btnsesamestreet.UseVisualStyleBackColor = True
        '
        'btnworkshop
        '
        Me.btnworkshop.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnworkshop.Image = CType(resources.GetObject("btnworkshop.Image"), System.Drawing.Image)
        Me.btnworkshop.Location = New System.Drawing.Point(515, 265)
        Me.btnworkshop.Name = "btnworkshop"
        Me.btnworkshop.Size = New System.Drawing.Size(115, 40)
        Me.btnworkshop.TabIndex = 43
        Me.btnworkshop.UseVisualStyleBackColor = True
        '
        'btnelmoandsupergrover
        '
        Me.btnelmoandsupergrover.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmoandsupergrover.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnelmoandsupergrover.Image = CType(resources.GetObject("btnelmoandsupergrover.Image"), System.Drawing.Image)
        Me.btnelmoandsupergrover.Location = New System.Drawing.Point(14, 265)
        Me.btnelmoandsupergrover.Name = "btnelmoandsupergrover"
        Me.btnelmoandsupergrover.Size = New System.Drawing.Size(115, 40)
        Me.btnelmoandsupergrover.TabIndex = 40
        Me.btnelmoandsupergrover.UseVisualStyleBackColor = True
        '
        'btnsesamegroup
        '
        Me.btnsesamegroup.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsesamegroup.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsesamegroup.Image = CType(resources.GetObject("btnsesamegroup.Image"), System.Drawing.Image)
        Me.btnsesamegroup.Location = New System.Drawing.Point(348, 147)
        Me.btnsesamegroup.Name = "btnsesamegroup"
        Me.btnsesamegroup.Size = New System.Drawing.Size(115, 40)
        Me.btnsesamegroup.TabIndex = 34
        Me.btnsesamegroup.UseVisualStyleBackColor = True
        '
        'btngrover1
        '
        Me.btngrover1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngrover1.Image = CType(resources.GetObject("btngrover1.Image"), System.Drawing.Image)
        Me.btngrover1.Location = New System.Drawing.Point(181, 265)
        Me.btngrover1.Name = "btngrover1"
        Me.btngrover1.Size = New System.Drawing.Size(115, 40)
        Me.btngrover1.TabIndex = 41
        Me.btngrover1.UseVisualStyleBackColor = True
        '
        'btnelmoparty
        '
        Me.btnelmoparty.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmoparty.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnelmoparty.Image = CType(resources.GetObject("btnelmoparty.Image"), System.Drawing.Image)
        Me.btnelmoparty.Location = New System.Drawing.Point(181, 147)
        Me.btnelmoparty.Name = "btnelmoparty"
        Me.btnelmoparty.Size = New System.Drawing.Size(115, 40)
        Me.btnelmoparty.TabIndex = 33
        Me.btnelmoparty.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnOK)
        Me.GroupBox4.Controls.Add(Me.btnCancel)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 413)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(644, 52)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(434, 13)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 31)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(535, 13)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 31)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDesktopBackground
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(652, 473)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmDesktopBackground"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desktop Background"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutKidsMivoBexNFLEditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsMivoBexWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSesameStreetbeach As System.Windows.Forms.Button
    Friend WithEvents btnSesameStreetGroup As System.Windows.Forms.Button
    Friend WithEvents btngroverducks As System.Windows.Forms.Button
    Friend WithEvents btnSesameStreetMural As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnelmobed As System.Windows.Forms.Button
    Friend WithEvents btnelmocowboy As System.Windows.Forms.Button
    Friend WithEvents btnSnuffy2 As System.Windows.Forms.Button
    Friend WithEvents btnSnuffySafari As System.Windows.Forms.Button
    Friend WithEvents btnzoe As System.Windows.Forms.Button
    Friend WithEvents btnsesamestreetgang As System.Windows.Forms.Button
    Friend WithEvents btnbigbird As System.Windows.Forms.Button
    Friend WithEvents btncookiemonster As System.Windows.Forms.Button
    Friend WithEvents btnelmodice As System.Windows.Forms.Button
    Friend WithEvents btnelmoball As System.Windows.Forms.Button
    Friend WithEvents btngrover As System.Windows.Forms.Button
    Friend WithEvents btnsesamestreetbertandernie As System.Windows.Forms.Button
    Friend WithEvents btngrouch As System.Windows.Forms.Button
    Friend WithEvents btnsesamestreet As System.Windows.Forms.Button
    Friend WithEvents btnworkshop As System.Windows.Forms.Button
    Friend WithEvents btnelmoandsupergrover As System.Windows.Forms.Button
    Friend WithEvents btnsesamegroup As System.Windows.Forms.Button
    Friend WithEvents btngrover1 As System.Windows.Forms.Button
    Friend WithEvents btnelmoparty As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnbert As System.Windows.Forms.Button
End Class
