<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim Terrain As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Terrain")
        Dim Blocks As New System.Windows.Forms.TreeNode("Blocks", New System.Windows.Forms.TreeNode() {Terrain})
        Dim Butcher As New System.Windows.Forms.TreeNode("Butcher")
        Dim Farmer As New System.Windows.Forms.TreeNode("Farmer")
        Dim Librarian As New System.Windows.Forms.TreeNode("Librarian")
        Dim Priest As New System.Windows.Forms.TreeNode("Priest")
        Dim Smith As New System.Windows.Forms.TreeNode("Smith")
        Dim Villager As New System.Windows.Forms.TreeNode("Villager")
        Dim Villagers As New System.Windows.Forms.TreeNode("Villagers", New System.Windows.Forms.TreeNode() {Butcher, Farmer, Librarian, Priest, Smith, Villager})
        Dim Crystal As New System.Windows.Forms.TreeNode("Crystal")
        Dim Body As New System.Windows.Forms.TreeNode("Body")
        Dim Dragon As New System.Windows.Forms.TreeNode("Dragon")
        Dim Ender As New System.Windows.Forms.TreeNode("Ender")
        Dim Ender_Eyes As New System.Windows.Forms.TreeNode("Ender_Eyes")
        Dim EnderDragon As New System.Windows.Forms.TreeNode("Ender Dragon", New System.Windows.Forms.TreeNode() {Crystal, Body, Dragon, Ender, Ender_Eyes})
        Dim Steve As New System.Windows.Forms.TreeNode("Steve")
        Dim Chicken As New System.Windows.Forms.TreeNode("Chicken")
        Dim Cow As New System.Windows.Forms.TreeNode("Cow")
        Dim Creeper As New System.Windows.Forms.TreeNode("Creeper")
        Dim Ghast As New System.Windows.Forms.TreeNode("Ghast")
        Dim GhastShoot As New System.Windows.Forms.TreeNode("Gast when shooting")
        Dim Pig As New System.Windows.Forms.TreeNode("Pig")
        Dim Pigzombie As New System.Windows.Forms.TreeNode("Pigzombie")
        Dim Pigman As New System.Windows.Forms.TreeNode("Pigman")
        Dim Sheep As New System.Windows.Forms.TreeNode("Sheep")
        Dim Sheep_Fur As New System.Windows.Forms.TreeNode("Sheep Fur")
        Dim Skeleton As New System.Windows.Forms.TreeNode("Skeleton")
        Dim Slime As New System.Windows.Forms.TreeNode("Slime")
        Dim Spider As New System.Windows.Forms.TreeNode("Spider")
        Dim Spider_Eyes As New System.Windows.Forms.TreeNode("Spider Eyes")
        Dim Squid As New System.Windows.Forms.TreeNode("Squid")
        Dim Wolf As New System.Windows.Forms.TreeNode("Wolf")
        Dim Wolf_Angry As New System.Windows.Forms.TreeNode("Wolf Angry")
        Dim Wolf_Tame As New System.Windows.Forms.TreeNode("Wolf Tame")
        Dim Zombie As New System.Windows.Forms.TreeNode("Zombie")
        Dim Cavespider As New System.Windows.Forms.TreeNode("Cavespider")
        Dim Enderman As New System.Windows.Forms.TreeNode("Enderman")
        Dim Enderman_Eyes As New System.Windows.Forms.TreeNode("Enderman Eyes")
        Dim Mooshroom As New System.Windows.Forms.TreeNode("Mooshroom")
        Dim Silverfish As New System.Windows.Forms.TreeNode("Silverfish")
        Dim Mobs As New System.Windows.Forms.TreeNode("Mobs", New System.Windows.Forms.TreeNode() {Villagers, EnderDragon, Steve, Chicken, Cow, Creeper, Ghast, GhastShoot, Pig, Pigzombie, Pigman, Sheep, Sheep_Fur, Skeleton, Slime, Spider, Spider_Eyes, Squid, Wolf, Wolf_Angry, Wolf_Tame, Zombie, Cavespider, Enderman, Enderman_Eyes, Mooshroom, Silverfish})
        Dim Boat As New System.Windows.Forms.TreeNode("Boat")
        Dim MineCart As New System.Windows.Forms.TreeNode("Minecart")
        Dim ItemSprites As New System.Windows.Forms.TreeNode("Item Sprites")
        Dim Chain_Armor As New System.Windows.Forms.TreeNode("Chain Armor")
        Dim Chain_Armor_2 As New System.Windows.Forms.TreeNode("Chain Armor 2")
        Dim Cloth_Armor As New System.Windows.Forms.TreeNode("Cloth Armor")
        Dim Cloth_Armor_2 As New System.Windows.Forms.TreeNode("Cloth Armor 2")
        Dim Diamond_Armor As New System.Windows.Forms.TreeNode("Diamond Armor")
        Dim Diamond_Armor_2 As New System.Windows.Forms.TreeNode("Diamond Armor 2 ")
        Dim Gold_Armor As New System.Windows.Forms.TreeNode("Gold Armor")
        Dim Gold_Armor_2 As New System.Windows.Forms.TreeNode("Gold Armor 2")
        Dim Iron_Armor As New System.Windows.Forms.TreeNode("Iron Armor")
        Dim Iron_Armor_2 As New System.Windows.Forms.TreeNode("Iron Armor 2")
        Dim Armor As New System.Windows.Forms.TreeNode("Armor", New System.Windows.Forms.TreeNode() {Chain_Armor, Chain_Armor_2, Cloth_Armor, Cloth_Armor_2, Diamond_Armor, Diamond_Armor_2, Gold_Armor, Gold_Armor_2, Iron_Armor, Iron_Armor_2})
        Dim Paintings As New System.Windows.Forms.TreeNode("Paintings")
        Dim Items As New System.Windows.Forms.TreeNode("Items", New System.Windows.Forms.TreeNode() {Boat, MineCart, ItemSprites, Armor, Paintings})
        Dim Background As New System.Windows.Forms.TreeNode("Background")
        Dim Chest As New System.Windows.Forms.TreeNode("Chest")
        Dim Crafting As New System.Windows.Forms.TreeNode("Crafting")
        Dim Furnace As New System.Windows.Forms.TreeNode("Furnace")
        Dim GUI As New System.Windows.Forms.TreeNode("GUI")
        Dim Icons As New System.Windows.Forms.TreeNode("Icons")
        Dim InventoryScreen As New System.Windows.Forms.TreeNode("Inventory Screen")
        Dim Dispenser As New System.Windows.Forms.TreeNode("Dispenser")
        Dim Acheivment_GUI As New System.Windows.Forms.TreeNode("Acheivment GUI")
        Dim Pumpkin_Head As New System.Windows.Forms.TreeNode("Pumpkin Head")
        Dim GUIAll As New System.Windows.Forms.TreeNode("GUI", New System.Windows.Forms.TreeNode() {Background, Chest, Crafting, Furnace, GUI, Icons, InventoryScreen, Dispenser, Acheivment_GUI, Pumpkin_Head})
        Dim TexturePackPreviewImage As New System.Windows.Forms.TreeNode("Texture Pack Preview Image")
        Dim TextureCraft As New System.Windows.Forms.TreeNode("TexturePack", New System.Windows.Forms.TreeNode() {TexturePackPreviewImage})
        Dim Sun As New System.Windows.Forms.TreeNode("Sun")
        Dim Moon As New System.Windows.Forms.TreeNode("Moon")
        Dim MISC As New System.Windows.Forms.TreeNode("Misc", New System.Windows.Forms.TreeNode() {Sun, Moon})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.MouseClicky = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ToPreview = New System.Windows.Forms.TreeView()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ZoomBox = New System.Windows.Forms.TextBox()
        Me.Edit = New System.Windows.Forms.PictureBox()
        Me.FileUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MouseClicky
        '
        Me.MouseClicky.Enabled = True
        Me.MouseClicky.Interval = 5
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.HeadBar
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.PictureBox7)
        Me.Panel4.Controls.Add(Me.PictureBox5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(869, 37)
        Me.Panel4.TabIndex = 10
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = My.Resources.Resources.Button_Help
        Me.PictureBox7.Location = New System.Drawing.Point(749, 3)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(80, 31)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 12
        Me.PictureBox7.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.Cross2
        Me.PictureBox5.Location = New System.Drawing.Point(835, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(31, 31)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 11
        Me.PictureBox5.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BackgroundImage = My.Resources.Resources.Sidebar
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.ToPreview)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(227, 450)
        Me.Panel2.TabIndex = 9
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.Button_Image
        Me.PictureBox4.Location = New System.Drawing.Point(118, 53)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox3.Image = My.Resources.Resources.Button_Compile
        Me.PictureBox3.Location = New System.Drawing.Point(12, 53)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 9
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.Button_Load
        Me.PictureBox2.Location = New System.Drawing.Point(118, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'ToPreview
        '
        Me.ToPreview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ToPreview.Enabled = False
        Me.ToPreview.Location = New System.Drawing.Point(12, 99)
        Me.ToPreview.Name = "ToPreview"
        Terrain.Name = "0"
        Terrain.Text = "Terrain"
        Blocks.Name = "101"
        Blocks.Text = "Blocks"
        Butcher.Name = "53"
        Butcher.Text = "Butcher"
        Farmer.Name = "54"
        Farmer.Text = "Farmer"
        Librarian.Name = "55"
        Librarian.Text = "Librarian"
        Priest.Name = "56"
        Priest.Text = "Priest"
        Smith.Name = "57"
        Smith.Text = "Smith"
        Villager.Name = "58"
        Villager.Text = "Villager"
        Villagers.Name = "700"
        Villagers.Text = "Villagers"
        Crystal.Name = "60"
        Crystal.Text = "Crystal"
        Body.Name = "59"
        Body.Text = "Body"
        Dragon.Name = "61"
        Dragon.Text = "Dragon"
        Ender.Name = "62"
        Ender.Text = "Ender"
        Ender_Eyes.Name = "63"
        Ender_Eyes.Text = "Ender_Eyes"
        EnderDragon.Name = "108"
        EnderDragon.Text = "Ender Dragon"
        Steve.Name = "2"
        Steve.Text = "Steve"
        Chicken.Name = "3"
        Chicken.Text = "Chicken"
        Cow.Name = "4"
        Cow.Text = "Cow"
        Creeper.Name = "5"
        Creeper.Text = "Creeper"
        Ghast.Name = "6"
        Ghast.Text = "Ghast"
        GhastShoot.Name = "7"
        GhastShoot.Text = "Gast when shooting"
        Pig.Name = "8"
        Pig.Text = "Pig"
        Pigzombie.Name = "10"
        Pigzombie.Text = "Pigzombie"
        Pigman.Name = "9"
        Pigman.Text = "Pigman"
        Sheep.Name = "11"
        Sheep.Text = "Sheep"
        Sheep_Fur.Name = "12"
        Sheep_Fur.Text = "Sheep Fur"
        Skeleton.Name = "13"
        Skeleton.Text = "Skeleton"
        Slime.Name = "14"
        Slime.Text = "Slime"
        Spider.Name = "15"
        Spider.Text = "Spider"
        Spider_Eyes.Name = "16"
        Spider_Eyes.Text = "Spider Eyes"
        Squid.Name = "17"
        Squid.Text = "Squid"
        Wolf.Name = "18"
        Wolf.Text = "Wolf"
        Wolf_Angry.Name = "19"
        Wolf_Angry.Text = "Wolf Angry"
        Wolf_Tame.Name = "20"
        Wolf_Tame.Text = "Wolf Tame"
        Zombie.Name = "21"
        Zombie.Text = "Zombie"
        Cavespider.Name = "48"
        Cavespider.Text = "Cavespider"
        Enderman.Name = "49"
        Enderman.Text = "Enderman"
        Enderman_Eyes.Name = "50"
        Enderman_Eyes.Text = "Enderman Eyes"
        Mooshroom.Name = "51"
        Mooshroom.Text = "Mooshroom"
        Silverfish.Name = "52"
        Silverfish.Text = "Silverfish"
        Mobs.Name = "102"
        Mobs.Text = "Mobs"
        Boat.Name = "42"
        Boat.Text = "Boat"
        MineCart.Name = "43"
        MineCart.Text = "Minecart"
        ItemSprites.Name = "40"
        ItemSprites.Text = "Item Sprites"
        Chain_Armor.Name = "23"
        Chain_Armor.Text = "Chain Armor"
        Chain_Armor_2.Name = "24"
        Chain_Armor_2.Text = "Chain Armor 2"
        Cloth_Armor.Name = "25"
        Cloth_Armor.Text = "Cloth Armor"
        Cloth_Armor_2.Name = "26"
        Cloth_Armor_2.Text = "Cloth Armor 2"
        Diamond_Armor.Name = "27"
        Diamond_Armor.Text = "Diamond Armor"
        Diamond_Armor_2.Name = "28"
        Diamond_Armor_2.Text = "Diamond Armor 2 "
        Gold_Armor.Name = "29"
        Gold_Armor.Text = "Gold Armor"
        Gold_Armor_2.Name = "30"
        Gold_Armor_2.Text = "Gold Armor 2"
        Iron_Armor.Name = "31"
        Iron_Armor.Text = "Iron Armor"
        Iron_Armor_2.Name = "32"
        Iron_Armor_2.Text = "Iron Armor 2"
        Armor.Name = "107"
        Armor.Text = "Armor"
        Paintings.Name = "1"
        Paintings.Text = "Paintings"
        Items.Name = "103"
        Items.Text = "Items"
        Background.Name = "33"
        Background.Text = "Background"
        Chest.Name = "34"
        Chest.Text = "Chest"
        Crafting.Name = "35"
        Crafting.Text = "Crafting"
        Furnace.Name = "36"
        Furnace.Text = "Furnace"
        GUI.Name = "37"
        GUI.Text = "GUI"
        Icons.Name = "38"
        Icons.Text = "Icons"
        InventoryScreen.Name = "39"
        InventoryScreen.Text = "Inventory Screen"
        Dispenser.Name = "41"
        Dispenser.Text = "Dispenser"
        Acheivment_GUI.Name = "22"
        Acheivment_GUI.Text = "Acheivment GUI"
        Pumpkin_Head.Name = "44"
        Pumpkin_Head.Text = "Pumpkin Head"
        GUIAll.Name = "104"
        GUIAll.Text = "GUI"
        TexturePackPreviewImage.Name = "47"
        TexturePackPreviewImage.Text = "Texture Pack Preview Image"
        TextureCraft.Name = "105"
        TextureCraft.Text = "TexturePack"
        Sun.Name = "46"
        Sun.Text = "Sun"
        Moon.Name = "45"
        Moon.Text = "Moon"
        MISC.Name = "106"
        MISC.Text = "Misc"
        Me.ToPreview.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Blocks, Mobs, Items, GUIAll, TextureCraft, MISC})
        Me.ToPreview.Size = New System.Drawing.Size(206, 338)
        Me.ToPreview.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.Button_New
        Me.PictureBox1.Location = New System.Drawing.Point(12, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImage = My.Resources.Resources.Checkboard
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(233, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(634, 450)
        Me.Panel1.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Location = New System.Drawing.Point(585, 424)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 19)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "V. 1.0"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Prev_Update
        Me.PictureBox6.Location = New System.Drawing.Point(576, 164)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(55, 50)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(590, 475)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 18)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "V. 1.0"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.BackgroundImage = My.Resources.Resources.Sidebar_right
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.ZoomBox)
        Me.Panel3.Controls.Add(Me.Edit)
        Me.Panel3.Location = New System.Drawing.Point(571, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(63, 88)
        Me.Panel3.TabIndex = 8
        '
        'ZoomBox
        '
        Me.ZoomBox.Enabled = False
        Me.ZoomBox.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoomBox.Location = New System.Drawing.Point(5, 5)
        Me.ZoomBox.Name = "ZoomBox"
        Me.ZoomBox.Size = New System.Drawing.Size(55, 22)
        Me.ZoomBox.TabIndex = 9
        Me.ZoomBox.Text = "Zoom"
        '
        'Edit
        '
        Me.Edit.Image = My.Resources.Resources.Edit
        Me.Edit.Location = New System.Drawing.Point(5, 33)
        Me.Edit.Name = "Edit"
        Me.Edit.Size = New System.Drawing.Size(55, 50)
        Me.Edit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Edit.TabIndex = 9
        Me.Edit.TabStop = False
        '
        'FileUpdate
        '
        Me.FileUpdate.Enabled = True
        Me.FileUpdate.Interval = 200
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lime
        Me.ClientSize = New System.Drawing.Size(869, 500)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(421, 399)
        Me.Name = "Main"
        Me.Text = "GalnoVo TextureCraft"
        Me.TransparencyKey = System.Drawing.Color.Lime
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Edit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToPreview As System.Windows.Forms.TreeView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Edit As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ZoomBox As System.Windows.Forms.TextBox
    Friend WithEvents MouseClicky As System.Windows.Forms.Timer
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FileUpdate As System.Windows.Forms.Timer


End Class
