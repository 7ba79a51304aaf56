<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartMenuShortcuts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStartMenuShortcuts))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnmrnoodle = New System.Windows.Forms.Button()
        Me.btnrosita = New System.Windows.Forms.Button()
        Me.btnerniemacdonald = New System.Windows.Forms.Button()
        Me.btnsnuffysafari = New System.Windows.Forms.Button()
        Me.btnelmofood = New System.Windows.Forms.Button()
        Me.btnelmocoloring = New System.Windows.Forms.Button()
        Me.btnbabybear = New System.Windows.Forms.Button()
        Me.btnsnuffygarden = New System.Windows.Forms.Button()
        Me.btnzoeanimal = New System.Windows.Forms.Button()
        Me.btnzoedance = New System.Windows.Forms.Button()
        Me.btnoscar = New System.Windows.Forms.Button()
        Me.btnbert = New System.Windows.Forms.Button()
        Me.btnbigbirdletter = New System.Windows.Forms.Button()
        Me.btnbigbirdshapes = New System.Windows.Forms.Button()
        Me.btncookiemonster = New System.Windows.Forms.Button()
        Me.btnelmobus = New System.Windows.Forms.Button()
        Me.btnerniecake = New System.Windows.Forms.Button()
        Me.btnelmoclassroom = New System.Windows.Forms.Button()
        Me.btngroverrhyme = New System.Windows.Forms.Button()
        Me.btnzoepet = New System.Windows.Forms.Button()
        Me.btnbigbirdhappy = New System.Windows.Forms.Button()
        Me.btngroverdress = New System.Windows.Forms.Button()
        Me.btnelmoshoulders = New System.Windows.Forms.Button()
        Me.btnelmocounting = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnmrnoodle)
        Me.GroupBox1.Controls.Add(Me.btnrosita)
        Me.GroupBox1.Controls.Add(Me.btnerniemacdonald)
        Me.GroupBox1.Controls.Add(Me.btnsnuffysafari)
        Me.GroupBox1.Controls.Add(Me.btnelmofood)
        Me.GroupBox1.Controls.Add(Me.btnelmocoloring)
        Me.GroupBox1.Controls.Add(Me.btnbabybear)
        Me.GroupBox1.Controls.Add(Me.btnsnuffygarden)
        Me.GroupBox1.Controls.Add(Me.btnzoeanimal)
        Me.GroupBox1.Controls.Add(Me.btnzoedance)
        Me.GroupBox1.Controls.Add(Me.btnoscar)
        Me.GroupBox1.Controls.Add(Me.btnbert)
        Me.GroupBox1.Controls.Add(Me.btnbigbirdletter)
        Me.GroupBox1.Controls.Add(Me.btnbigbirdshapes)
        Me.GroupBox1.Controls.Add(Me.btncookiemonster)
        Me.GroupBox1.Controls.Add(Me.btnelmobus)
        Me.GroupBox1.Controls.Add(Me.btnerniecake)
        Me.GroupBox1.Controls.Add(Me.btnelmoclassroom)
        Me.GroupBox1.Controls.Add(Me.btngroverrhyme)
        Me.GroupBox1.Controls.Add(Me.btnzoepet)
        Me.GroupBox1.Controls.Add(Me.btnbigbirdhappy)
        Me.GroupBox1.Controls.Add(Me.btngroverdress)
        Me.GroupBox1.Controls.Add(Me.btnelmoshoulders)
        Me.GroupBox1.Controls.Add(Me.btnelmocounting)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 380)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Start Menu - Click on picture button to add shortcut to your Start Menu"
        '
        'btnmrnoodle
        '
        Me.btnmrnoodle.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmrnoodle.Image = CType(resources.GetObject("btnmrnoodle.Image"), System.Drawing.Image)
        Me.btnmrnoodle.Location = New System.Drawing.Point(348, 263)
        Me.btnmrnoodle.Name = "btnmrnoodle"
        Me.btnmrnoodle.Size = New System.Drawing.Size(115, 40)
        Me.btnmrnoodle.TabIndex = 98
        Me.btnmrnoodle.UseVisualStyleBackColor = True
        '
        'btnrosita
        '
        Me.btnrosita.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrosita.Image = CType(resources.GetObject("btnrosita.Image"), System.Drawing.Image)
        Me.btnrosita.Location = New System.Drawing.Point(515, 27)
        Me.btnrosita.Name = "btnrosita"
        Me.btnrosita.Size = New System.Drawing.Size(115, 40)
        Me.btnrosita.TabIndex = 78
        Me.btnrosita.UseVisualStyleBackColor = True
        '
        'btnerniemacdonald
        '
        Me.btnerniemacdonald.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnerniemacdonald.Image = CType(resources.GetObject("btnerniemacdonald.Image"), System.Drawing.Image)
        Me.btnerniemacdonald.Location = New System.Drawing.Point(348, 27)
        Me.btnerniemacdonald.Name = "btnerniemacdonald"
        Me.btnerniemacdonald.Size = New System.Drawing.Size(115, 40)
        Me.btnerniemacdonald.TabIndex = 77
        Me.btnerniemacdonald.UseVisualStyleBackColor = True
        '
        'btnsnuffysafari
        '
        Me.btnsnuffysafari.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsnuffysafari.Image = CType(resources.GetObject("btnsnuffysafari.Image"), System.Drawing.Image)
        Me.btnsnuffysafari.Location = New System.Drawing.Point(515, 86)
        Me.btnsnuffysafari.Name = "btnsnuffysafari"
        Me.btnsnuffysafari.Size = New System.Drawing.Size(115, 40)
        Me.btnsnuffysafari.TabIndex = 82
        Me.btnsnuffysafari.UseVisualStyleBackColor = True
        '
        'btnelmofood
        '
        Me.btnelmofood.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmofood.Image = CType(resources.GetObject("btnelmofood.Image"), System.Drawing.Image)
        Me.btnelmofood.Location = New System.Drawing.Point(181, 27)
        Me.btnelmofood.Name = "btnelmofood"
        Me.btnelmofood.Size = New System.Drawing.Size(115, 40)
        Me.btnelmofood.TabIndex = 76
        Me.btnelmofood.UseVisualStyleBackColor = True
        '
        'btnelmocoloring
        '
        Me.btnelmocoloring.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmocoloring.Image = CType(resources.GetObject("btnelmocoloring.Image"), System.Drawing.Image)
        Me.btnelmocoloring.Location = New System.Drawing.Point(181, 86)
        Me.btnelmocoloring.Name = "btnelmocoloring"
        Me.btnelmocoloring.Size = New System.Drawing.Size(115, 40)
        Me.btnelmocoloring.TabIndex = 80
        Me.btnelmocoloring.UseVisualStyleBackColor = True
        '
        'btnbabybear
        '
        Me.btnbabybear.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbabybear.Image = CType(resources.GetObject("btnbabybear.Image"), System.Drawing.Image)
        Me.btnbabybear.Location = New System.Drawing.Point(14, 27)
        Me.btnbabybear.Name = "btnbabybear"
        Me.btnbabybear.Size = New System.Drawing.Size(115, 40)
        Me.btnbabybear.TabIndex = 75
        Me.btnbabybear.UseVisualStyleBackColor = True
        '
        'btnsnuffygarden
        '
        Me.btnsnuffygarden.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsnuffygarden.Image = CType(resources.GetObject("btnsnuffygarden.Image"), System.Drawing.Image)
        Me.btnsnuffygarden.Location = New System.Drawing.Point(515, 145)
        Me.btnsnuffygarden.Name = "btnsnuffygarden"
        Me.btnsnuffygarden.Size = New System.Drawing.Size(115, 40)
        Me.btnsnuffygarden.TabIndex = 86
        Me.btnsnuffygarden.UseVisualStyleBackColor = True
        '
        'btnzoeanimal
        '
        Me.btnzoeanimal.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnzoeanimal.Image = CType(resources.GetObject("btnzoeanimal.Image"), System.Drawing.Image)
        Me.btnzoeanimal.Location = New System.Drawing.Point(515, 204)
        Me.btnzoeanimal.Name = "btnzoeanimal"
        Me.btnzoeanimal.Size = New System.Drawing.Size(115, 40)
        Me.btnzoeanimal.TabIndex = 90
        Me.btnzoeanimal.UseVisualStyleBackColor = True
        '
        'btnzoedance
        '
        Me.btnzoedance.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnzoedance.Image = CType(resources.GetObject("btnzoedance.Image"), System.Drawing.Image)
        Me.btnzoedance.Location = New System.Drawing.Point(515, 322)
        Me.btnzoedance.Name = "btnzoedance"
        Me.btnzoedance.Size = New System.Drawing.Size(115, 40)
        Me.btnzoedance.TabIndex = 97
        Me.btnzoedance.UseVisualStyleBackColor = True
        '
        'btnoscar
        '
        Me.btnoscar.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnoscar.Image = CType(resources.GetObject("btnoscar.Image"), System.Drawing.Image)
        Me.btnoscar.Location = New System.Drawing.Point(348, 322)
        Me.btnoscar.Name = "btnoscar"
        Me.btnoscar.Size = New System.Drawing.Size(115, 40)
        Me.btnoscar.TabIndex = 96
        Me.btnoscar.UseVisualStyleBackColor = True
        '
        'btnbert
        '
        Me.btnbert.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbert.Image = CType(resources.GetObject("btnbert.Image"), System.Drawing.Image)
        Me.btnbert.Location = New System.Drawing.Point(14, 86)
        Me.btnbert.Name = "btnbert"
        Me.btnbert.Size = New System.Drawing.Size(115, 40)
        Me.btnbert.TabIndex = 79
        Me.btnbert.UseVisualStyleBackColor = True
        '
        'btnbigbirdletter
        '
        Me.btnbigbirdletter.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbigbirdletter.Image = CType(resources.GetObject("btnbigbirdletter.Image"), System.Drawing.Image)
        Me.btnbigbirdletter.Location = New System.Drawing.Point(14, 145)
        Me.btnbigbirdletter.Name = "btnbigbirdletter"
        Me.btnbigbirdletter.Size = New System.Drawing.Size(115, 40)
        Me.btnbigbirdletter.TabIndex = 83
        Me.btnbigbirdletter.UseVisualStyleBackColor = True
        '
        'btnbigbirdshapes
        '
        Me.btnbigbirdshapes.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbigbirdshapes.Image = CType(resources.GetObject("btnbigbirdshapes.Image"), System.Drawing.Image)
        Me.btnbigbirdshapes.Location = New System.Drawing.Point(14, 204)
        Me.btnbigbirdshapes.Name = "btnbigbirdshapes"
        Me.btnbigbirdshapes.Size = New System.Drawing.Size(115, 40)
        Me.btnbigbirdshapes.TabIndex = 87
        Me.btnbigbirdshapes.UseVisualStyleBackColor = True
        '
        'btncookiemonster
        '
        Me.btncookiemonster.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncookiemonster.Image = CType(resources.GetObject("btncookiemonster.Image"), System.Drawing.Image)
        Me.btncookiemonster.Location = New System.Drawing.Point(14, 322)
        Me.btncookiemonster.Name = "btncookiemonster"
        Me.btncookiemonster.Size = New System.Drawing.Size(115, 40)
        Me.btncookiemonster.TabIndex = 94
        Me.btncookiemonster.UseVisualStyleBackColor = True
        '
        'btnelmobus
        '
        Me.btnelmobus.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmobus.Image = CType(resources.GetObject("btnelmobus.Image"), System.Drawing.Image)
        Me.btnelmobus.Location = New System.Drawing.Point(181, 322)
        Me.btnelmobus.Name = "btnelmobus"
        Me.btnelmobus.Size = New System.Drawing.Size(115, 40)
        Me.btnelmobus.TabIndex = 95
        Me.btnelmobus.UseVisualStyleBackColor = True
        '
        'btnerniecake
        '
        Me.btnerniecake.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnerniecake.Image = CType(resources.GetObject("btnerniecake.Image"), System.Drawing.Image)
        Me.btnerniecake.Location = New System.Drawing.Point(348, 90)
        Me.btnerniecake.Name = "btnerniecake"
        Me.btnerniecake.Size = New System.Drawing.Size(115, 40)
        Me.btnerniecake.TabIndex = 81
        Me.btnerniecake.UseVisualStyleBackColor = True
        '
        'btnelmoclassroom
        '
        Me.btnelmoclassroom.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmoclassroom.Image = CType(resources.GetObject("btnelmoclassroom.Image"), System.Drawing.Image)
        Me.btnelmoclassroom.Location = New System.Drawing.Point(181, 204)
        Me.btnelmoclassroom.Name = "btnelmoclassroom"
        Me.btnelmoclassroom.Size = New System.Drawing.Size(115, 40)
        Me.btnelmoclassroom.TabIndex = 88
        Me.btnelmoclassroom.UseVisualStyleBackColor = True
        '
        'btngroverrhyme
        '
        Me.btngroverrhyme.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngroverrhyme.Image = CType(resources.GetObject("btngroverrhyme.Image"), System.Drawing.Image)
        Me.btngroverrhyme.Location = New System.Drawing.Point(348, 204)
        Me.btngroverrhyme.Name = "btngroverrhyme"
        Me.btngroverrhyme.Size = New System.Drawing.Size(115, 40)
        Me.btngroverrhyme.TabIndex = 89
        Me.btngroverrhyme.UseVisualStyleBackColor = True
        '
        'btnzoepet
        '
        Me.btnzoepet.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnzoepet.Image = CType(resources.GetObject("btnzoepet.Image"), System.Drawing.Image)
        Me.btnzoepet.Location = New System.Drawing.Point(515, 263)
        Me.btnzoepet.Name = "btnzoepet"
        Me.btnzoepet.Size = New System.Drawing.Size(115, 40)
        Me.btnzoepet.TabIndex = 93
        Me.btnzoepet.UseVisualStyleBackColor = True
        '
        'btnbigbirdhappy
        '
        Me.btnbigbirdhappy.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbigbirdhappy.Image = CType(resources.GetObject("btnbigbirdhappy.Image"), System.Drawing.Image)
        Me.btnbigbirdhappy.Location = New System.Drawing.Point(14, 263)
        Me.btnbigbirdhappy.Name = "btnbigbirdhappy"
        Me.btnbigbirdhappy.Size = New System.Drawing.Size(115, 40)
        Me.btnbigbirdhappy.TabIndex = 91
        Me.btnbigbirdhappy.UseVisualStyleBackColor = True
        '
        'btngroverdress
        '
        Me.btngroverdress.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngroverdress.Image = CType(resources.GetObject("btngroverdress.Image"), System.Drawing.Image)
        Me.btngroverdress.Location = New System.Drawing.Point(348, 145)
        Me.btngroverdress.Name = "btngroverdress"
        Me.btngroverdress.Size = New System.Drawing.Size(115, 40)
        Me.btngroverdress.TabIndex = 85
        Me.btngroverdress.UseVisualStyleBackColor = True
        '
        'btnelmoshoulders
        '
        Me.btnelmoshoulders.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmoshoulders.Image = CType(resources.GetObject("btnelmoshoulders.Image"), System.Drawing.Image)
        Me.btnelmoshoulders.Location = New System.Drawing.Point(181, 263)
        Me.btnelmoshoulders.Name = "btnelmoshoulders"
        Me.btnelmoshoulders.Size = New System.Drawing.Size(115, 40)
        Me.btnelmoshoulders.TabIndex = 92
        Me.btnelmoshoulders.UseVisualStyleBackColor = True
        '
        'btnelmocounting
        '
        Me.btnelmocounting.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelmocounting.Image = CType(resources.GetObject("btnelmocounting.Image"), System.Drawing.Image)
        Me.btnelmocounting.Location = New System.Drawing.Point(181, 145)
        Me.btnelmocounting.Name = "btnelmocounting"
        Me.btnelmocounting.Size = New System.Drawing.Size(115, 40)
        Me.btnelmocounting.TabIndex = 84
        Me.btnelmocounting.UseVisualStyleBackColor = True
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
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(652, 24)
        Me.MenuStrip1.TabIndex = 5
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
        Me.KidsMivoBexWebsiteToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.KidsMivoBexWebsiteToolStripMenuItem.Text = "Kids MivoBex &Website"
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
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnOK)
        Me.GroupBox4.Controls.Add(Me.btnCancel)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 413)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(644, 52)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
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
        'frmStartMenuShortcuts
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(652, 473)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmStartMenuShortcuts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Start Menu Shortcuts"
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutKidsMivoBexNFLEditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsMivoBexWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnmrnoodle As System.Windows.Forms.Button
    Friend WithEvents btnrosita As System.Windows.Forms.Button
    Friend WithEvents btnerniemacdonald As System.Windows.Forms.Button
    Friend WithEvents btnsnuffysafari As System.Windows.Forms.Button
    Friend WithEvents btnelmofood As System.Windows.Forms.Button
    Friend WithEvents btnelmocoloring As System.Windows.Forms.Button
    Friend WithEvents btnbabybear As System.Windows.Forms.Button
    Friend WithEvents btnsnuffygarden As System.Windows.Forms.Button
    Friend WithEvents btnzoeanimal As System.Windows.Forms.Button
    Friend WithEvents btnzoedance As System.Windows.Forms.Button
    Friend WithEvents btnoscar As System.Windows.Forms.Button
    Friend WithEvents btnbert As System.Windows.Forms.Button
    Friend WithEvents btnbigbirdletter As System.Windows.Forms.Button
    Friend WithEvents btnbigbirdshapes As System.Windows.Forms.Button
    Friend WithEvents btncookiemonster As System.Windows.Forms.Button
    Friend WithEvents btnelmobus As System.Windows.Forms.Button
    Friend WithEvents btnerniecake As System.Windows.Forms.Button
    Friend WithEvents btnelmoclassroom As System.Windows.Forms.Button
    Friend WithEvents btngroverrhyme As System.Windows.Forms.Button
    Friend WithEvents btnzoepet As System.Windows.Forms.Button
    Friend WithEvents btnbigbirdhappy As System.Windows.Forms.Button
    Friend WithEvents btngroverdress As System.Windows.Forms.Button
    Friend WithEvents btnelmoshoulders As System.Windows.Forms.Button
    Friend WithEvents btnelmocounting As System.Windows.Forms.Button
End Class
