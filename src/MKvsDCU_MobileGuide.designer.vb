<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MKvsDCU_MobileGuide
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MKvsDCU_MobileGuide))
        Me.PictureBox_Characters_DCU = New System.Windows.Forms.PictureBox
        Me.PictureBox_Characters_Home = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character10 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Characters_Side = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character9 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character8 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character7 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character6 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character5 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character4 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character3 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character1 = New System.Windows.Forms.PictureBox
        Me.Panel_Character = New System.Windows.Forms.Panel
        Me.PictureBox_Character_Back = New System.Windows.Forms.PictureBox
        Me.PictureBox_Character_Home = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality2_7 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality2_6 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality2_5 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality2_4 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality2_3 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality2_2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality2_1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality1_7 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality1_6 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality1_5 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality1_4 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality1_3 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality1_2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Fatality1_1 = New System.Windows.Forms.PictureBox
        Me.Label_Fatality2 = New System.Windows.Forms.Label
        Me.Label_Fatality1 = New System.Windows.Forms.Label
        Me.Label_Character_Name = New System.Windows.Forms.Label
        Me.PictureBox_Character_Photo = New System.Windows.Forms.PictureBox
        Me.ImageList_Move = New System.Windows.Forms.ImageList
        Me.Panel_Characters = New System.Windows.Forms.Panel
        Me.PictureBox_Characters_MK = New System.Windows.Forms.PictureBox
        Me.Panel_Home = New System.Windows.Forms.Panel
        Me.PictureBox_Close2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_About = New System.Windows.Forms.PictureBox
        Me.PictureBox_MK = New System.Windows.Forms.PictureBox
        Me.PictureBox_DCU = New System.Windows.Forms.PictureBox
        Me.PictureBox_Home = New System.Windows.Forms.PictureBox
        Me.ImageList_Characters = New System.Windows.Forms.ImageList
        Me.ImageList_Donate = New System.Windows.Forms.ImageList
        Me.ImageList_VersionCheck = New System.Windows.Forms.ImageList
        Me.Panel_About = New System.Windows.Forms.Panel
        Me.Panel_About_Fill = New System.Windows.Forms.Panel
        Me.Label_developedBy = New System.Windows.Forms.Label
        Me.PictureBox_Donate = New System.Windows.Forms.PictureBox
        Me.PictureBox_CheckLatestVersion = New System.Windows.Forms.PictureBox
        Me.LinkLabel_email = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_privarix = New System.Windows.Forms.LinkLabel
        Me.Label_Version = New System.Windows.Forms.Label
        Me.Label_GarleRix = New System.Windows.Forms.Label
        Me.Label_Version0 = New System.Windows.Forms.Label
        Me.Panel_About_Top = New System.Windows.Forms.Panel
        Me.PictureBox_Close1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_About_Top = New System.Windows.Forms.PictureBox
        Me.Panel_About_Bottom = New System.Windows.Forms.Panel
        Me.PictureBox_About_MK = New System.Windows.Forms.PictureBox
        Me.PictureBox_About_DCU = New System.Windows.Forms.PictureBox
        Me.PictureBox_About_Home = New System.Windows.Forms.PictureBox
        Me.Panel_Character.SuspendLayout()
        Me.Panel_Characters.SuspendLayout()
        Me.Panel_Home.SuspendLayout()
        Me.Panel_About.SuspendLayout()
        Me.Panel_About_Fill.SuspendLayout()
        Me.Panel_About_Top.SuspendLayout()
        Me.Panel_About_Bottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox_Characters_DCU
        '
        Me.PictureBox_Characters_DCU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox_Characters_DCU.Image = CType(resources.GetObject("PictureBox_Characters_DCU.Image"), System.Drawing.Image)
        Me.PictureBox_Characters_DCU.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_Characters_DCU.Name = "PictureBox_Characters_DCU"
        Me.PictureBox_Characters_DCU.Size = New System.Drawing.Size(480, 588)
        Me.PictureBox_Characters_DCU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Characters_Home
        '
        Me.PictureBox_Characters_Home.Location = New System.Drawing.Point(32, 447)
        Me.PictureBox_Characters_Home.Name = "PictureBox_Characters_Home"
        Me.PictureBox_Characters_Home.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Characters_Home.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character10
        '
        Me.PictureBox_Character10.Location = New System.Drawing.Point(177, 447)
        Me.PictureBox_Character10.Name = "PictureBox_Character10"
        Me.PictureBox_Character10.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Characters_Side
        '
        Me.PictureBox_Characters_Side.Location = New System.Drawing.Point(322, 447)
        Me.PictureBox_Characters_Side.Name = "PictureBox_Characters_Side"
        Me.PictureBox_Characters_Side.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Characters_Side.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character9
        '
        Me.PictureBox_Character9.Location = New System.Drawing.Point(322, 302)
        Me.PictureBox_Character9.Name = "PictureBox_Character9"
        Me.PictureBox_Character9.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character8
        '
        Me.PictureBox_Character8.Location = New System.Drawing.Point(177, 302)
        Me.PictureBox_Character8.Name = "PictureBox_Character8"
        Me.PictureBox_Character8.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character7
        '
        Me.PictureBox_Character7.Location = New System.Drawing.Point(32, 302)
        Me.PictureBox_Character7.Name = "PictureBox_Character7"
        Me.PictureBox_Character7.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character6
        '
        Me.PictureBox_Character6.Location = New System.Drawing.Point(322, 157)
        Me.PictureBox_Character6.Name = "PictureBox_Character6"
        Me.PictureBox_Character6.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character5
        '
        Me.PictureBox_Character5.Location = New System.Drawing.Point(177, 157)
        Me.PictureBox_Character5.Name = "PictureBox_Character5"
        Me.PictureBox_Character5.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character4
        '
        Me.PictureBox_Character4.Location = New System.Drawing.Point(32, 157)
        Me.PictureBox_Character4.Name = "PictureBox_Character4"
        Me.PictureBox_Character4.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character3
        '
        Me.PictureBox_Character3.Location = New System.Drawing.Point(322, 12)
        Me.PictureBox_Character3.Name = "PictureBox_Character3"
        Me.PictureBox_Character3.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character2
        '
        Me.PictureBox_Character2.Location = New System.Drawing.Point(177, 12)
        Me.PictureBox_Character2.Name = "PictureBox_Character2"
        Me.PictureBox_Character2.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character1
        '
        Me.PictureBox_Character1.Location = New System.Drawing.Point(32, 12)
        Me.PictureBox_Character1.Name = "PictureBox_Character1"
        Me.PictureBox_Character1.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel_Character
        '
        Me.Panel_Character.BackColor = System.Drawing.Color.Black
        Me.Panel_Character.Controls.Add(Me.PictureBox_Character_Back)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Character_Home)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality2_7)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality2_6)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality2_5)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality2_4)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality2_3)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality2_2)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality2_1)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality1_7)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality1_6)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality1_5)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality1_4)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality1_3)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality1_2)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Fatality1_1)
        Me.Panel_Character.Controls.Add(Me.Label_Fatality2)
        Me.Panel_Character.Controls.Add(Me.Label_Fatality1)
        Me.Panel_Character.Controls.Add(Me.Label_Character_Name)
        Me.Panel_Character.Controls.Add(Me.PictureBox_Character_Photo)
        Me.Panel_Character.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Character.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Character.Name = "Panel_Character"
        Me.Panel_Character.Size = New System.Drawing.Size(480, 588)
        '
        'PictureBox_Character_Back
        '
        Me.PictureBox_Character_Back.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Character_Back.Location = New System.Drawing.Point(322, 447)
        Me.PictureBox_Character_Back.Name = "PictureBox_Character_Back"
        Me.PictureBox_Character_Back.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character_Back.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Character_Home
        '
        Me.PictureBox_Character_Home.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Character_Home.Location = New System.Drawing.Point(32, 447)
        Me.PictureBox_Character_Home.Name = "PictureBox_Character_Home"
        Me.PictureBox_Character_Home.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character_Home.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality2_7
        '
        Me.PictureBox_Fatality2_7.Location = New System.Drawing.Point(408, 357)
        Me.PictureBox_Fatality2_7.Name = "PictureBox_Fatality2_7"
        Me.PictureBox_Fatality2_7.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality2_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality2_6
        '
        Me.PictureBox_Fatality2_6.Location = New System.Drawing.Point(341, 357)
        Me.PictureBox_Fatality2_6.Name = "PictureBox_Fatality2_6"
        Me.PictureBox_Fatality2_6.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality2_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality2_5
        '
        Me.PictureBox_Fatality2_5.Location = New System.Drawing.Point(274, 357)
        Me.PictureBox_Fatality2_5.Name = "PictureBox_Fatality2_5"
        Me.PictureBox_Fatality2_5.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality2_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality2_4
        '
        Me.PictureBox_Fatality2_4.Location = New System.Drawing.Point(207, 357)
        Me.PictureBox_Fatality2_4.Name = "PictureBox_Fatality2_4"
        Me.PictureBox_Fatality2_4.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality2_3
        '
        Me.PictureBox_Fatality2_3.Location = New System.Drawing.Point(140, 357)
        Me.PictureBox_Fatality2_3.Name = "PictureBox_Fatality2_3"
        Me.PictureBox_Fatality2_3.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality2_2
        '
        Me.PictureBox_Fatality2_2.Location = New System.Drawing.Point(73, 357)
        Me.PictureBox_Fatality2_2.Name = "PictureBox_Fatality2_2"
        Me.PictureBox_Fatality2_2.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality2_1
        '
        Me.PictureBox_Fatality2_1.Location = New System.Drawing.Point(6, 357)
        Me.PictureBox_Fatality2_1.Name = "PictureBox_Fatality2_1"
        Me.PictureBox_Fatality2_1.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality1_7
        '
        Me.PictureBox_Fatality1_7.Location = New System.Drawing.Point(408, 232)
        Me.PictureBox_Fatality1_7.Name = "PictureBox_Fatality1_7"
        Me.PictureBox_Fatality1_7.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality1_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality1_6
        '
        Me.PictureBox_Fatality1_6.Location = New System.Drawing.Point(341, 232)
        Me.PictureBox_Fatality1_6.Name = "PictureBox_Fatality1_6"
        Me.PictureBox_Fatality1_6.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality1_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality1_5
        '
        Me.PictureBox_Fatality1_5.Location = New System.Drawing.Point(274, 232)
        Me.PictureBox_Fatality1_5.Name = "PictureBox_Fatality1_5"
        Me.PictureBox_Fatality1_5.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality1_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality1_4
        '
        Me.PictureBox_Fatality1_4.Location = New System.Drawing.Point(207, 232)
        Me.PictureBox_Fatality1_4.Name = "PictureBox_Fatality1_4"
        Me.PictureBox_Fatality1_4.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality1_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality1_3
        '
        Me.PictureBox_Fatality1_3.Location = New System.Drawing.Point(140, 232)
        Me.PictureBox_Fatality1_3.Name = "PictureBox_Fatality1_3"
        Me.PictureBox_Fatality1_3.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality1_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality1_2
        '
        Me.PictureBox_Fatality1_2.Location = New System.Drawing.Point(73, 232)
        Me.PictureBox_Fatality1_2.Name = "PictureBox_Fatality1_2"
        Me.PictureBox_Fatality1_2.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Fatality1_1
        '
        Me.PictureBox_Fatality1_1.Location = New System.Drawing.Point(6, 232)
        Me.PictureBox_Fatality1_1.Name = "PictureBox_Fatality1_1"
        Me.PictureBox_Fatality1_1.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox_Fatality1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label_Fatality2
        '
        Me.Label_Fatality2.ForeColor = System.Drawing.Color.White
        Me.Label_Fatality2.Location = New System.Drawing.Point(6, 315)
        Me.Label_Fatality2.Name = "Label_Fatality2"
        Me.Label_Fatality2.Size = New System.Drawing.Size(467, 40)
        Me.Label_Fatality2.Text = "Fatality 2"
        '
        'Label_Fatality1
        '
        Me.Label_Fatality1.ForeColor = System.Drawing.Color.White
        Me.Label_Fatality1.Location = New System.Drawing.Point(6, 191)
        Me.Label_Fatality1.Name = "Label_Fatality1"
        Me.Label_Fatality1.Size = New System.Drawing.Size(467, 40)
        Me.Label_Fatality1.Text = "Fatality 1"
        '
        'Label_Character_Name
        '
        Me.Label_Character_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Character_Name.ForeColor = System.Drawing.Color.White
        Me.Label_Character_Name.Location = New System.Drawing.Point(6, 7)
        Me.Label_Character_Name.Name = "Label_Character_Name"
        Me.Label_Character_Name.Size = New System.Drawing.Size(467, 40)
        Me.Label_Character_Name.Text = "Character Name"
        Me.Label_Character_Name.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox_Character_Photo
        '
        Me.PictureBox_Character_Photo.Location = New System.Drawing.Point(175, 54)
        Me.PictureBox_Character_Photo.Name = "PictureBox_Character_Photo"
        Me.PictureBox_Character_Photo.Size = New System.Drawing.Size(130, 130)
        Me.PictureBox_Character_Photo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ImageList_Move
        '
        Me.ImageList_Move.ImageSize = New System.Drawing.Size(65, 65)
        Me.ImageList_Move.Images.Clear()
        Me.ImageList_Move.Images.Add(CType(resources.GetObject("resource"), System.Drawing.Image))
        Me.ImageList_Move.Images.Add(CType(resources.GetObject("resource1"), System.Drawing.Image))
        Me.ImageList_Move.Images.Add(CType(resources.GetObject("resource2"), System.Drawing.Image))
        Me.ImageList_Move.Images.Add(CType(resources.GetObject("resource3"), System.Drawing.Image))
        Me.ImageList_Move.Images.Add(CType(resources.GetObject("resource4"), System.Drawing.Image))
        Me.ImageList_Move.Images.Add(CType(resources.GetObject("resource5"), System.Drawing.Image))
        Me.ImageList_Move.Images.Add(CType(resources.GetObject("resource6"), System.Drawing.Image))
        Me.ImageList_Move.Images.Add(CType(resources.GetObject("resource7"), System.Drawing.Image))
        Me.ImageList_Move.Images.Add(CType(resources.GetObject("resource8"), System.Drawing.Image))
        '
        'Panel_Characters
        '
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character4)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character3)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character1)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Characters_Home)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character2)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character10)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Characters_Side)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character7)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character6)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character8)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character9)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Character5)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Characters_DCU)
        Me.Panel_Characters.Controls.Add(Me.PictureBox_Characters_MK)
        Me.Panel_Characters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Characters.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Characters.Name = "Panel_Characters"
        Me.Panel_Characters.Size = New System.Drawing.Size(480, 588)
        '
        'PictureBox_Characters_MK
        '
        Me.PictureBox_Characters_MK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox_Characters_MK.Image = CType(resources.GetObject("PictureBox_Characters_MK.Image"), System.Drawing.Image)
        Me.PictureBox_Characters_MK.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_Characters_MK.Name = "PictureBox_Characters_MK"
        Me.PictureBox_Characters_MK.Size = New System.Drawing.Size(480, 588)
        Me.PictureBox_Characters_MK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel_Home
        '
        Me.Panel_Home.Controls.Add(Me.PictureBox_Close2)
        Me.Panel_Home.Controls.Add(Me.PictureBox_About)
        Me.Panel_Home.Controls.Add(Me.PictureBox_MK)
        Me.Panel_Home.Controls.Add(Me.PictureBox_DCU)
        Me.Panel_Home.Controls.Add(Me.PictureBox_Home)
        Me.Panel_Home.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Home.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Home.Name = "Panel_Home"
        Me.Panel_Home.Size = New System.Drawing.Size(480, 588)
        '
        'PictureBox_Close2
        '
        Me.PictureBox_Close2.Image = CType(resources.GetObject("PictureBox_Close2.Image"), System.Drawing.Image)
        Me.PictureBox_Close2.Location = New System.Drawing.Point(424, 7)
        Me.PictureBox_Close2.Name = "PictureBox_Close2"
        Me.PictureBox_Close2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_Close2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_About
        '
        Me.PictureBox_About.BackColor = System.Drawing.Color.Black
        Me.PictureBox_About.Image = CType(resources.GetObject("PictureBox_About.Image"), System.Drawing.Image)
        Me.PictureBox_About.Location = New System.Drawing.Point(190, 485)
        Me.PictureBox_About.Name = "PictureBox_About"
        Me.PictureBox_About.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox_About.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_MK
        '
        Me.PictureBox_MK.BackColor = System.Drawing.Color.Black
        Me.PictureBox_MK.Image = CType(resources.GetObject("PictureBox_MK.Image"), System.Drawing.Image)
        Me.PictureBox_MK.Location = New System.Drawing.Point(3, 485)
        Me.PictureBox_MK.Name = "PictureBox_MK"
        Me.PictureBox_MK.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox_MK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_DCU
        '
        Me.PictureBox_DCU.BackColor = System.Drawing.Color.Black
        Me.PictureBox_DCU.Image = CType(resources.GetObject("PictureBox_DCU.Image"), System.Drawing.Image)
        Me.PictureBox_DCU.Location = New System.Drawing.Point(377, 485)
        Me.PictureBox_DCU.Name = "PictureBox_DCU"
        Me.PictureBox_DCU.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox_DCU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_Home
        '
        Me.PictureBox_Home.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox_Home.Image = CType(resources.GetObject("PictureBox_Home.Image"), System.Drawing.Image)
        Me.PictureBox_Home.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_Home.Name = "PictureBox_Home"
        Me.PictureBox_Home.Size = New System.Drawing.Size(480, 588)
        '
        'ImageList_Characters
        '
        Me.ImageList_Characters.ImageSize = New System.Drawing.Size(130, 130)
        Me.ImageList_Characters.Images.Clear()
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource9"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource10"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource11"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource12"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource13"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource14"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource15"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource16"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource17"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource18"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource19"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource20"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource21"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource22"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource23"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource24"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource25"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource26"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource27"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource28"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource29"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource30"), System.Drawing.Image))
        Me.ImageList_Characters.Images.Add(CType(resources.GetObject("resource31"), System.Drawing.Image))
        '
        'ImageList_Donate
        '
        Me.ImageList_Donate.ImageSize = New System.Drawing.Size(107, 77)
        Me.ImageList_Donate.Images.Clear()
        Me.ImageList_Donate.Images.Add(CType(resources.GetObject("resource32"), System.Drawing.Image))
        Me.ImageList_Donate.Images.Add(CType(resources.GetObject("resource33"), System.Drawing.Image))
        '
        'ImageList_VersionCheck
        '
        Me.ImageList_VersionCheck.ImageSize = New System.Drawing.Size(173, 80)
        Me.ImageList_VersionCheck.Images.Clear()
        Me.ImageList_VersionCheck.Images.Add(CType(resources.GetObject("resource34"), System.Drawing.Image))
        Me.ImageList_VersionCheck.Images.Add(CType(resources.GetObject("resource35"), System.Drawing.Image))
        '
        'Panel_About
        '
        Me.Panel_About.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel_About.Controls.Add(Me.Panel_About_Fill)
        Me.Panel_About.Controls.Add(Me.Panel_About_Top)
        Me.Panel_About.Controls.Add(Me.Panel_About_Bottom)
        Me.Panel_About.Location = New System.Drawing.Point(0, 0)
        Me.Panel_About.Name = "Panel_About"
        Me.Panel_About.Size = New System.Drawing.Size(480, 588)
        '
        'Panel_About_Fill
        '
        Me.Panel_About_Fill.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel_About_Fill.Controls.Add(Me.Label_developedBy)
        Me.Panel_About_Fill.Controls.Add(Me.PictureBox_Donate)
        Me.Panel_About_Fill.Controls.Add(Me.PictureBox_CheckLatestVersion)
        Me.Panel_About_Fill.Controls.Add(Me.LinkLabel_email)
        Me.Panel_About_Fill.Controls.Add(Me.LinkLabel_privarix)
        Me.Panel_About_Fill.Controls.Add(Me.Label_Version)
        Me.Panel_About_Fill.Controls.Add(Me.Label_GarleRix)
        Me.Panel_About_Fill.Controls.Add(Me.Label_Version0)
        Me.Panel_About_Fill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_About_Fill.Location = New System.Drawing.Point(0, 276)
        Me.Panel_About_Fill.Name = "Panel_About_Fill"
        Me.Panel_About_Fill.Size = New System.Drawing.Size(480, 204)
        '
        'Label_developedBy
        '
        Me.Label_developedBy.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.Label_developedBy.ForeColor = System.Drawing.Color.White
        Me.Label_developedBy.Location = New System.Drawing.Point(19, 7)
        Me.Label_developedBy.Name = "Label_developedBy"
        Me.Label_developedBy.Size = New System.Drawing.Size(131, 27)
        Me.Label_developedBy.Text = "Developed by:"
        '
        'PictureBox_Donate
        '
        Me.PictureBox_Donate.Image = CType(resources.GetObject("PictureBox_Donate.Image"), System.Drawing.Image)
        Me.PictureBox_Donate.Location = New System.Drawing.Point(319, 2)
        Me.PictureBox_Donate.Name = "PictureBox_Donate"
        Me.PictureBox_Donate.Size = New System.Drawing.Size(107, 77)
        Me.PictureBox_Donate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_CheckLatestVersion
        '
        Me.PictureBox_CheckLatestVersion.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.PictureBox_CheckLatestVersion.Image = CType(resources.GetObject("PictureBox_CheckLatestVersion.Image"), System.Drawing.Image)
        Me.PictureBox_CheckLatestVersion.Location = New System.Drawing.Point(286, 85)
        Me.PictureBox_CheckLatestVersion.Name = "PictureBox_CheckLatestVersion"
        Me.PictureBox_CheckLatestVersion.Size = New System.Drawing.Size(173, 80)
        Me.PictureBox_CheckLatestVersion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'LinkLabel_email
        '
        Me.LinkLabel_email.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.LinkLabel_email.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.LinkLabel_email.Location = New System.Drawing.Point(19, 103)
        Me.LinkLabel_email.Name = "LinkLabel_email"
        Me.LinkLabel_email.Size = New System.Drawing.Size(226, 24)
        Me.LinkLabel_email.TabIndex = 31
        Me.LinkLabel_email.Text = "author@mail.example"
        '
        'LinkLabel_privarix
        '
        Me.LinkLabel_privarix.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.LinkLabel_privarix.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.LinkLabel_privarix.Location = New System.Drawing.Point(19, 73)
        Me.LinkLabel_privarix.Name = "LinkLabel_privarix"
        Me.LinkLabel_privarix.Size = New System.Drawing.Size(226, 24)
        Me.LinkLabel_privarix.TabIndex = 30
        Me.LinkLabel_privarix.Text = "http://www.guide-author.example"
        '
        'Label_Version
        '
        Me.Label_Version.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label_Version.ForeColor = System.Drawing.Color.White
        Me.Label_Version.Location = New System.Drawing.Point(101, 133)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(179, 32)
        '
        'Label_GarleRix
        '
        Me.Label_GarleRix.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label_GarleRix.ForeColor = System.Drawing.Color.White
        Me.Label_GarleRix.Location = New System.Drawing.Point(19, 39)
        Me.Label_GarleRix.Name = "Label_GarleRix"
        Me.Label_GarleRix.Size = New System.Drawing.Size(222, 28)
        Me.Label_GarleRix.Text = "GarleRix ~ MIVOTRA"
        '
        'Label_Version0
        '
        Me.Label_Version0.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label_Version0.ForeColor = System.Drawing.Color.White
        Me.Label_Version0.Location = New System.Drawing.Point(19, 133)
        Me.Label_Version0.Name = "Label_Version0"
        Me.Label_Version0.Size = New System.Drawing.Size(91, 32)
        Me.Label_Version0.Text = "Version:"
        '
        'Panel_About_Top
        '
        Me.Panel_About_Top.Controls.Add(Me.PictureBox_Close1)
        Me.Panel_About_Top.Controls.Add(Me.PictureBox_About_Top)
        Me.Panel_About_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_About_Top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_About_Top.Name = "Panel_About_Top"
        Me.Panel_About_Top.Size = New System.Drawing.Size(480, 276)
        '
        'PictureBox_Close1
        '
        Me.PictureBox_Close1.Image = CType(resources.GetObject("PictureBox_Close1.Image"), System.Drawing.Image)
        Me.PictureBox_Close1.Location = New System.Drawing.Point(424, 7)
        Me.PictureBox_Close1.Name = "PictureBox_Close1"
        Me.PictureBox_Close1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_Close1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_About_Top
        '
        Me.PictureBox_About_Top.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox_About_Top.Image = CType(resources.GetObject("PictureBox_About_Top.Image"), System.Drawing.Image)
        Me.PictureBox_About_Top.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_About_Top.Name = "PictureBox_About_Top"
        Me.PictureBox_About_Top.Size = New System.Drawing.Size(480, 276)
        Me.PictureBox_About_Top.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel_About_Bottom
        '
        Me.Panel_About_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel_About_Bottom.Controls.Add(Me.PictureBox_About_MK)
        Me.Panel_About_Bottom.Controls.Add(Me.PictureBox_About_DCU)
        Me.Panel_About_Bottom.Controls.Add(Me.PictureBox_About_Home)
        Me.Panel_About_Bottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_About_Bottom.Location = New System.Drawing.Point(0, 480)
        Me.Panel_About_Bottom.Name = "Panel_About_Bottom"
        Me.Panel_About_Bottom.Size = New System.Drawing.Size(480, 108)
        '
        'PictureBox_About_MK
        '
        Me.PictureBox_About_MK.BackColor = System.Drawing.Color.Black
        Me.PictureBox_About_MK.Image = CType(resources.GetObject("PictureBox_About_MK.Image"), System.Drawing.Image)
        Me.PictureBox_About_MK.Location = New System.Drawing.Point(3, 5)
        Me.PictureBox_About_MK.Name = "PictureBox_About_MK"
        Me.PictureBox_About_MK.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox_About_MK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_About_DCU
        '
        Me.PictureBox_About_DCU.BackColor = System.Drawing.Color.Black
        Me.PictureBox_About_DCU.Image = CType(resources.GetObject("PictureBox_About_DCU.Image"), System.Drawing.Image)
        Me.PictureBox_About_DCU.Location = New System.Drawing.Point(377, 5)
        Me.PictureBox_About_DCU.Name = "PictureBox_About_DCU"
        Me.PictureBox_About_DCU.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox_About_DCU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox_About_Home
        '
        Me.PictureBox_About_Home.BackColor = System.Drawing.Color.Black
        Me.PictureBox_About_Home.Image = CType(resources.GetObject("PictureBox_About_Home.Image"), System.Drawing.Image)
        Me.PictureBox_About_Home.Location = New System.Drawing.Point(190, 5)
        Me.PictureBox_About_Home.Name = "PictureBox_About_Home"
        Me.PictureBox_About_Home.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox_About_Home.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'MKvsDCU_MobileGuide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(192.0!, 192.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(480, 588)
        Me.Controls.Add(Me.Panel_Home)
        Me.Controls.Add(Me.Panel_About)
        Me.Controls.Add(Me.Panel_Characters)
        Me.Controls.Add(Me.Panel_Character)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 52)
        Me.MinimizeBox = False
        Me.Name = "MKvsDCU_MobileGuide"
        Me.Text = "Kombat Fatalities"
        Me.Panel_Character.ResumeLayout(False)
        Me.Panel_Characters.ResumeLayout(False)
        Me.Panel_Home.ResumeLayout(False)
        Me.Panel_About.ResumeLayout(False)
        Me.Panel_About_Fill.ResumeLayout(False)
        Me.Panel_About_Top.ResumeLayout(False)
        Me.Panel_About_Bottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox_Characters_DCU As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Characters_Home As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Characters_Side As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Character As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_Character_Back As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Character_Home As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality2_7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality2_6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality2_5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality2_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality1_7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality1_6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality1_5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality1_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality1_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality1_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Fatality1_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Fatality2 As System.Windows.Forms.Label
    Friend WithEvents Label_Fatality1 As System.Windows.Forms.Label
    Friend WithEvents Label_Character_Name As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Character_Photo As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList_Move As System.Windows.Forms.ImageList
    Friend WithEvents Panel_Characters As System.Windows.Forms.Panel
    Friend WithEvents Panel_Home As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_Home As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_MK As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_DCU As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Characters_MK As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList_Characters As System.Windows.Forms.ImageList
    Friend WithEvents ImageList_Donate As System.Windows.Forms.ImageList
    Friend WithEvents ImageList_VersionCheck As System.Windows.Forms.ImageList
    Friend WithEvents Panel_About As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_CheckLatestVersion As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Donate As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_About_Home As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel_email As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents Label_Version0 As System.Windows.Forms.Label
    Friend WithEvents Label_GarleRix As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_privarix As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_developedBy As System.Windows.Forms.Label
    Friend WithEvents PictureBox_About_MK As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_About_DCU As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_About As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_About_Bottom As System.Windows.Forms.Panel
    Friend WithEvents Panel_About_Fill As System.Windows.Forms.Panel
    Friend WithEvents Panel_About_Top As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_About_Top As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Close1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Close2 As System.Windows.Forms.PictureBox

End Class
