Imports System.Net
Imports System.IO

Public Class MKvsDCU_MobileGuide
    ''' <summary>
    ''' Holds the reader for the downloaded version file so the Finally block in
    ''' getOnlineVersionInfo can close it; it is a field, so it keeps its last value between version
    ''' checks.
    ''' </summary>
    Private versionReader As System.IO.StreamReader
    ''' <summary>
    ''' Takes the values "Home", "MK" or "DCU". Only PrepareCharactersMenu sets "MK" or "DCU", and
    ''' only ActivateScreen("Home") resets it. The Click handler reads it to decide which character
    ''' array a tile opens and which roster the side button switches to.
    ''' </summary>
    Private ActiveScreen As String = "Home"
    ''' <summary>
    ''' Shared by the MouseDown, Click and MouseUp handlers, and each event overwrites it with its
    ''' sender. No handler relies on the value another handler left behind.
    ''' </summary>
    Private myPicturebox As PictureBox
    ''' <summary>
    ''' Filled by getOnlineVersionInfo and read right after that call in
    ''' PictureBox_CheckLatestVersion_Click. Its value only means something after a successful
    ''' download.
    ''' </summary>
    Private onlineVersion As Integer

    ''' <summary>
    ''' Every character array holds 17 entries. Index 0 is the display name, index 1 is the first
    ''' move's title, and indexes 2 to 8 are its seven input slots. Index 9 is the second title, and
    ''' indexes 10 to 16 are its slots. Unused slots are empty strings, which GetMoveImage turns
    ''' into image 8.
    ''' </summary>
    Dim Baraka As String() = New String() _
    {"Baraka", "Stab Slam (close)", "Back", "Forward", "Down", "Forward", "X", "", "", "Chest Stab (close)", "Forward", "Forward", "Down", "Down", "A", "", ""}
    Dim Jax As String() = New String() _
    {"Jax", "Head Smash (close)", "Back", "Forward", "Forward", "Back", "Y", "", "", "Machine Gun (close)", "Forward", "Forward", "Back", "Back", "A", "", ""}
    Dim Kano As String() = New String() _
    {"Kano", "Knife Throw (close)", "Back", "Down", "Back", "Forward", "X", "", "", "Flip Stomp (one step away)", "Down", "Down", "Forward", "Back", "B", "", ""}
    Dim Kitana As String() = New String() _
    {"Kitana", "Fan Throw to The Head (sweep)", "Back", "Back", "Forward", "X", "", "", "", "Kiss of Death (sweep)", "Forward", "Down", "Down", "Back", "A", "", ""}
    Dim Liu_Kang As String() = New String() _
    {"Liu Kang", "Mortal Kombat 1 Arcade Drop (sweep)", "Forward", "Back", "Down", "Down", "A", "", "", "Head Stomp (one step away)", "Down", "Down", "Forward", "Down", "B", "", ""}
    Dim Raiden As String() = New String() _
    {"Raiden", "Ground Slam (close)", "Down", "Forward", "Down", "Up", "Y", "", "", "Electrocution (close)", "Back", "Forward", "Forward", "Down", "B", "", ""}
    Dim Scorpion As String() = New String() _
    {"Scorpion", "Toasty! (sweep)", "Down", "Down", "Down", "B", "", "", "", "Lava Pool (close)", "Forward", "Forward", "Back", "Down", "A", "", ""}
    Dim Shang_Tsung As String() = New String() _
    {"Shang Tsung", "Back Breaker (close)", "Back", "Down", "Forward", "A", "", "", "", "Morph (close)", "Down", "Down", "Forward", "Forward", "Y", "", ""}
    Dim Sonya_Blade As String() = New String() _
    {"Sonya Blade", "Kiss of Death (sweep)", "Down", "Down", "Back", "Forward", "X", "", "", "Neck Breaker (one step away)", "Down", "Back", "Forward", "Forward", "B", "", ""}
    Dim Sub_Zero As String() = New String() _
    {"Sub-Zero", "Freeze Kick (close)", "Back", "Back", "Down", "Back", "B", "", "", "Freeze Slam (close)", "Back", "Forward", "Down", "Forward", "Y", "", ""}

    ''' <summary>
    ''' The arrays from here down fill the same ten tiles when the DCU roster is active. The Click
    ''' handler pairs each one with the same tile number as an MK array above.
    ''' </summary>
    Dim Batman As String() = New String() _
    {"Batman", "Bat Swarm (close)", "Down", "Back", "Forward", "Forward", "B", "", "", "Grappling Hook (sweep)", "Down", "Down", "Down", "Up", "A", "", ""}
    Dim Captain_Marvel As String() = New String() _
    {"Captain Marvel", "Slam & Stomp", "Down", "Forward", "Back", "Forward", "X", "", "", "Ground Slam", "Down", "Back", "Down", "Forward", "Y", "", ""}
    Dim Catwoman As String() = New String() _
    {"Catwoman", "Neck Breaker", "Down", "Back", "Down", "Forward", "Y", "", "", "Claw Attack", "Forward", "Back", "Forward", "Back", "B", "", ""}
    Dim Deathstroke As String() = New String() _
    {"Deathstroke", "Gunshot (close)", "Forward", "Forward", "Down", "Forward", "Y", "", "", "Neck Breaker (close)", "Forward", "Down", "Back", "Forward", "A", "", ""}
    Dim Green_Lantern As String() = New String() _
    {"Green Lantern", "Orb Squeeze", "Forward", "Back", "Down", "Back", "A", "", "", "Hammer Smash", "Back", "Forward", "Down", "Down", "B", "", ""}
    ''' <summary>
    ''' The second sequence uses only four slots here, so indexes 14 to 16 stay empty and show image
    ''' 8.
    ''' </summary>
    Dim Lex_Luthor As String() = New String() _
    {"Lex Luthor", "Body Twist (close)", "Down", "Forward", "Down", "Back", "Y", "", "", "Missile Attack (one step away)", "Up", "Up", "Up", "X", "", "", ""}
    Dim Superman As String() = New String() _
    {"Superman", "Ground Slam (close)", "Down", "Forward", "Down", "Up", "Y", "", "", "Electrocution (close)", "Back", "Forward", "Forward", "Down", "B", "", ""}
    ''' <summary>
    ''' This is the only second sequence that fills all seven slots, up to index 16. It is the
    ''' widest layout PrepareCharacterMenu has to show.
    ''' </summary>
    Dim The_Flash As String() = New String() _
    {"The Flash", "Flashy Beatdown", "Back", "Back", "Forward", "Forward", "B", "", "", "Whirlwind Slam", "Down", "Forward", "Down", "Back", "Down", "Forward", "A"}
    Dim The_Joker As String() = New String() _
    {"The Joker", "Gunshot (close)", "Forward", "Back", "Forward", "X", "", "", "", "Playing Cards (close)", "Back", "Down", "Back", "Forward", "Y", "", ""}
    Dim Wonder_Woman As String() = New String() _
    {"Wonder Woman", "Lasso Slam", "Up", "Back", "Down", "Forward", "X", "", "", "Lasso Spin", "Forward", "Back", "Back", "Forward", "B", "", ""}

    ''' <summary>
    ''' Loads one roster into the ten shared tile controls and records it in ActiveScreen. It does
    ''' not show any panel, so callers follow it with ActivateScreen("Characters").
    ''' </summary>
    Private Sub PrepareCharactersMenu(ByVal screen As String)
        ' Any value other than "MK" falls through to the DCU branch, so a mistyped argument
        ' silently shows the DCU roster.
        If screen = "MK" Then
            ActiveScreen = "MK"

            PictureBox_Characters_DCU.Visible = False
            PictureBox_Characters_MK.Visible = True

            ' ImageList_Characters keeps the MK portraits at indexes 0 to 9 and the DCU portraits
            ' at 10 to 19. Tile N gets image N-1 here, or image N+9 in the other branch.
            PictureBox_Character1.Image = ImageList_Characters.Images(0)
            PictureBox_Character2.Image = ImageList_Characters.Images(1)
            PictureBox_Character3.Image = ImageList_Characters.Images(2)
            PictureBox_Character4.Image = ImageList_Characters.Images(3)
            PictureBox_Character5.Image = ImageList_Characters.Images(4)
            PictureBox_Character6.Image = ImageList_Characters.Images(5)
            PictureBox_Character7.Image = ImageList_Characters.Images(6)
            PictureBox_Character8.Image = ImageList_Characters.Images(7)
            PictureBox_Character9.Image = ImageList_Characters.Images(8)
            PictureBox_Character10.Image = ImageList_Characters.Images(9)
            PictureBox_Characters_Home.Image = ImageList_Characters.Images(20)
            ' Indexes 21 and 22 swap places between the two branches, here and for the character
            ' screen's back button below. The DCU branch assigns them the other way round.
            PictureBox_Characters_Side.Image = ImageList_Characters.Images(22)

            PictureBox_Character_Home.Image = ImageList_Characters.Images(20)
            PictureBox_Character_Back.Image = ImageList_Characters.Images(21)
        Else
            ActiveScreen = "DCU"

            PictureBox_Characters_MK.Visible = False
            PictureBox_Characters_DCU.Visible = True

            PictureBox_Character1.Image = ImageList_Characters.Images(10)
            PictureBox_Character2.Image = ImageList_Characters.Images(11)
            PictureBox_Character3.Image = ImageList_Characters.Images(12)
            PictureBox_Character4.Image = ImageList_Characters.Images(13)
            PictureBox_Character5.Image = ImageList_Characters.Images(14)
            PictureBox_Character6.Image = ImageList_Characters.Images(15)
            PictureBox_Character7.Image = ImageList_Characters.Images(16)
            PictureBox_Character8.Image = ImageList_Characters.Images(17)
            PictureBox_Character9.Image = ImageList_Characters.Images(18)
            PictureBox_Character10.Image = ImageList_Characters.Images(19)
            PictureBox_Characters_Home.Image = ImageList_Characters.Images(20)
            ' This is the mirror of the MK branch: image 21 goes to the side button and image 22
            ' to the back button.
            PictureBox_Characters_Side.Image = ImageList_Characters.Images(21)

            PictureBox_Character_Home.Image = ImageList_Characters.Images(20)
            PictureBox_Character_Back.Image = ImageList_Characters.Images(22)
        End If
    End Sub

    ''' <summary>
    ''' Sets up the initial button image and the version label, adjusts the layout for small
    ''' displays, then opens the home panel.
    ''' </summary>
    Private Sub MKvsDCU_MobileGuide_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox_CheckLatestVersion.Image = ImageList_VersionCheck.Images(0)
        Label_Version.Text = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()

        ' On displays narrower than 480 pixels, the home picture is stretched to fit its control
        ' instead of using its designed size mode.
        If Screen.PrimaryScreen.Bounds.Width < 480 Then
            PictureBox_Home.SizeMode = PictureBoxSizeMode.StretchImage
        End If
        ' On displays shorter than 640 pixels, three home buttons are moved so their bottom edge
        ' sits 3 pixels above the bottom of Panel_Home. For example, with a panel height of 588
        ' and a button height of 60, Y becomes 525. X stays unchanged.
        If Screen.PrimaryScreen.Bounds.Height < 640 Then
            PictureBox_MK.Location = New Point(PictureBox_MK.Location.X, Panel_Home.Height - PictureBox_MK.Height - 3)
            PictureBox_About.Location = New Point(PictureBox_About.Location.X, Panel_Home.Height - PictureBox_About.Height - 3)
            PictureBox_DCU.Location = New Point(PictureBox_DCU.Location.X, Panel_Home.Height - PictureBox_DCU.Height - 3)
        End If

        ' Goes through ActivateScreen so the other three panels are hidden and ActiveScreen starts
        ' as "Home".
        ActivateScreen("Home")
    End Sub

    ''' <summary>
    ''' Shows exactly one of the four panels and hides the rest. Only the "Home" case writes
    ''' ActiveScreen. The other cases leave it alone, so the roster chosen earlier survives trips
    ''' into a character page or the about page. An unrecognised name changes nothing.
    ''' </summary>
    Private Sub ActivateScreen(ByVal screen As String)
        If screen = "Home" Then
            ActiveScreen = "Home"
            Panel_Character.Visible = False
            Panel_Characters.Visible = False
            Panel_About.Visible = False
            Panel_Home.Visible = True
        ElseIf screen = "Characters" Then
            Panel_Character.Visible = False
            Panel_Home.Visible = False
            Panel_About.Visible = False
            Panel_Characters.Visible = True
        ElseIf screen = "Character" Then
            Panel_Characters.Visible = False
            Panel_Home.Visible = False
            Panel_About.Visible = False

            Panel_Character.Visible = True
        ElseIf screen = "About" Then
            Panel_Characters.Visible = False
            Panel_Home.Visible = False
            Panel_Character.Visible = False
            Panel_About.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the character panel from a 17-entry array laid out as described above the arrays. Each
    ''' index goes to a fixed label or move picture. Entries past index 16 are ignored. If an array
    ''' were shorter, the remaining pictures would keep the previous character's images.
    ''' </summary>
    Private Sub PrepareCharacterMenu(ByVal character() As String, ByVal characterImage As System.Drawing.Image)
        ' The loop and its index checks take each position in array order. Index 0 goes to the
        ' name label, 1 and 9 go to the title labels with a colon added, and every other index
        ' goes through GetMoveImage into ImageList_Move.
        For i As Integer = 0 To character.Length - 1
            If i = 0 Then
                Label_Character_Name.Text = character(i)
            ElseIf i = 1 Then
                Label_Fatality1.Text = character(i) & ":"
            ElseIf i = 2 Then
                ' An empty slot such as Kitana's index 6 gets image 8 from GetMoveImage, so each
                ' slot is given a new image and no image from the previous character is left
                ' behind.
                PictureBox_Fatality1_1.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 3 Then
                PictureBox_Fatality1_2.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 4 Then
                PictureBox_Fatality1_3.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 5 Then
                PictureBox_Fatality1_4.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 6 Then
                PictureBox_Fatality1_5.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 7 Then
                PictureBox_Fatality1_6.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 8 Then
                PictureBox_Fatality1_7.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 9 Then
                Label_Fatality2.Text = character(i) & ":"
            ElseIf i = 10 Then
                PictureBox_Fatality2_1.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 11 Then
                PictureBox_Fatality2_2.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 12 Then
                PictureBox_Fatality2_3.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 13 Then
                PictureBox_Fatality2_4.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 14 Then
                PictureBox_Fatality2_5.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 15 Then
                PictureBox_Fatality2_6.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            ElseIf i = 16 Then
                PictureBox_Fatality2_7.Image = ImageList_Move.Images(GetMoveImage(character(i)))
            End If
        Next

        ' The photo is the image the tile showed when it was clicked, so it is always the portrait
        ' of the roster that was loaded.
        PictureBox_Character_Photo.Image = characterImage
    End Sub

    ''' <summary>
    ''' Turns a move word from the character arrays into an ImageList_Move index. The face buttons
    ''' A, B, X and Y map to 0 to 3, and Up, Forward, Down and Back map to 4 to 7.
    ''' </summary>
    Private Function GetMoveImage(ByVal move As String) As Integer
        If move = "A" Then
            Return 0
        ElseIf move = "B" Then
            Return 1
        ElseIf move = "X" Then
            Return 2
        ElseIf move = "Y" Then
            Return 3
        ElseIf move = "Up" Then
            Return 4
        ElseIf move = "Forward" Then
            Return 5
        ElseIf move = "Down" Then
            Return 6
        ElseIf move = "Back" Then
            Return 7
        End If
        ' Any other string, including the empty unused slots, returns 8. Callers therefore never
        ' get an index outside 0 to 8.
        Return 8
    End Function

    ''' <summary>
    ''' Downloads a text file, reads its first line and stores that line as an integer in
    ''' onlineVersion. Any failure is reported to the caller as one generic exception.
    ''' </summary>
    Private Sub getOnlineVersionInfo()
        Dim request As HttpWebRequest
        Dim response As HttpWebResponse
        Dim url As String = "http://www.guide-author.example/Apps/KombatFatalitiesVersion.txt"
        Try
            ' HttpWebRequest.Create returns a WebRequest, and it is assigned here without a cast.
            request = HttpWebRequest.Create(url)
            response = request.GetResponse()
            versionReader = New StreamReader(response.GetResponseStream)

            onlineVersion = Convert.ToInt32(versionReader.ReadLine().Replace(".", ""))
        Catch ex As Exception
            Throw New Exception("There was a problem connecting to the server, please make sure you are connected to the internet and try again.")
        Finally
            ' The check protects against a request that failed before any reader was ever created,
            ' when the field is still Nothing.
            If Not versionReader Is Nothing Then
                versionReader.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Gives every navigation picture a pressed look by growing it 3 pixels on each side. For
    ''' example, a 100x80 box at (10,20) becomes 106x86 at (7,17), so it stays centred on the same
    ''' spot.
    ''' </summary>
    Private Sub PictureBox_Character_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Character9.MouseDown, PictureBox_Character8.MouseDown, PictureBox_Character7.MouseDown, PictureBox_Character6.MouseDown, PictureBox_Character5.MouseDown, PictureBox_Character4.MouseDown, PictureBox_Character3.MouseDown, PictureBox_Character2.MouseDown, PictureBox_Character10.MouseDown, PictureBox_Character1.MouseDown, PictureBox_MK.MouseDown, PictureBox_DCU.MouseDown, PictureBox_Characters_Side.MouseDown, PictureBox_Characters_Home.MouseDown, PictureBox_Character_Home.MouseDown, PictureBox_Character_Back.MouseDown, PictureBox_Close2.MouseDown, PictureBox_Close1.MouseDown, PictureBox_About.MouseDown, PictureBox_About_MK.MouseDown, PictureBox_About_DCU.MouseDown, PictureBox_About_Home.MouseDown
        myPicturebox = CType(sender, PictureBox)

        ' The move of -3 and the growth of +6 must match the +3 and -6 in the MouseUp handler
        ' exactly, or the control's size and position drift each time it is pressed.
        myPicturebox.Location = New Point(myPicturebox.Location.X - 3, myPicturebox.Location.Y - 3)
        myPicturebox.Size = New Size(myPicturebox.Width + 6, myPicturebox.Height + 6)
    End Sub

    ''' <summary>
    ''' Routes every navigation picture by its control Name string. Renaming a control in the
    ''' designer makes its click do nothing without any error. Character tiles pick their array from
    ''' ActiveScreen, and the back and home buttons only switch panels.
    ''' </summary>
    Private Sub PictureBox_Character_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Character9.Click, PictureBox_Character8.Click, PictureBox_Character7.Click, PictureBox_Character6.Click, PictureBox_Character5.Click, PictureBox_Character4.Click, PictureBox_Character3.Click, PictureBox_Character2.Click, PictureBox_Character10.Click, PictureBox_Character1.Click, PictureBox_MK.Click, PictureBox_DCU.Click, PictureBox_Characters_Side.Click, PictureBox_Characters_Home.Click, PictureBox_Character_Home.Click, PictureBox_Character_Back.Click, PictureBox_Close2.Click, PictureBox_Close1.Click, PictureBox_About.Click, PictureBox_About_MK.Click, PictureBox_About_DCU.Click, PictureBox_About_Home.Click
        myPicturebox = CType(sender, PictureBox)

        ' Both close buttons end the whole application, not just the current panel.
        If myPicturebox.Name = "PictureBox_Close1" Or myPicturebox.Name = "PictureBox_Close2" Then
            Application.Exit()
        ElseIf myPicturebox.Name = "PictureBox_About" Then
            'go to about screen
            ActivateScreen("About")
        ElseIf myPicturebox.Name = "PictureBox_MK" Or myPicturebox.Name = "PictureBox_About_MK" Then
            'go to MK characters menu
            PrepareCharactersMenu("MK")
            ActivateScreen("Characters")
        ElseIf myPicturebox.Name = "PictureBox_DCU" Or myPicturebox.Name = "PictureBox_About_DCU" Then
            'go to DCU characters menu
            PrepareCharactersMenu("DCU")
            ActivateScreen("Characters")
        ElseIf myPicturebox.Name = "PictureBox_Character1" Then
            ' ActiveScreen is still "MK" or "DCU" here, because ActivateScreen("Characters") does
            ' not overwrite it.
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Baraka, myPicturebox.Image)
            Else
                PrepareCharacterMenu(Batman, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Character2" Then
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Jax, myPicturebox.Image)
            Else
                PrepareCharacterMenu(Captain_Marvel, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Character3" Then
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Kano, myPicturebox.Image)
            Else
                PrepareCharacterMenu(Catwoman, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Character4" Then
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Kitana, myPicturebox.Image)
            Else
                PrepareCharacterMenu(Deathstroke, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Character5" Then
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Liu_Kang, myPicturebox.Image)
            Else
                PrepareCharacterMenu(Green_Lantern, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Character6" Then
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Raiden, myPicturebox.Image)
            Else
                PrepareCharacterMenu(Lex_Luthor, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Character7" Then
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Scorpion, myPicturebox.Image)
            Else
                PrepareCharacterMenu(Superman, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Character8" Then
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Shang_Tsung, myPicturebox.Image)
            Else
                PrepareCharacterMenu(The_Flash, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Character9" Then
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Sonya_Blade, myPicturebox.Image)
            Else
                PrepareCharacterMenu(The_Joker, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Character10" Then
            If ActiveScreen = "MK" Then
                PrepareCharacterMenu(Sub_Zero, myPicturebox.Image)
            Else
                PrepareCharacterMenu(Wonder_Woman, myPicturebox.Image)
            End If
            ActivateScreen("Character")
        ElseIf myPicturebox.Name = "PictureBox_Characters_Home" Or myPicturebox.Name = "PictureBox_About_Home" Then
            ActivateScreen("Home")
        ElseIf myPicturebox.Name = "PictureBox_Characters_Side" Then
            If ActiveScreen = "DCU" Then
                PrepareCharactersMenu("MK")
            Else
                PrepareCharactersMenu("DCU")
            End If
            ActivateScreen("Characters")
        ElseIf myPicturebox.Name = "PictureBox_Character_Home" Then
            ActivateScreen("Home")
        ElseIf myPicturebox.Name = "PictureBox_Character_Back" Then
            ActivateScreen("Characters")
        End If
    End Sub

    ''' <summary>
    ''' Undoes the MouseDown growth for the same set of controls, returning the picture to its
    ''' designed size and position.
    ''' </summary>
    Private Sub PictureBox_Character_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Character9.MouseUp, PictureBox_Character8.MouseUp, PictureBox_Character7.MouseUp, PictureBox_Character6.MouseUp, PictureBox_Character5.MouseUp, PictureBox_Character4.MouseUp, PictureBox_Character3.MouseUp, PictureBox_Character2.MouseUp, PictureBox_Character10.MouseUp, PictureBox_Character1.MouseUp, PictureBox_MK.MouseUp, PictureBox_DCU.MouseUp, PictureBox_Characters_Side.MouseUp, PictureBox_Characters_Home.MouseUp, PictureBox_Character_Home.MouseUp, PictureBox_Character_Back.MouseUp, PictureBox_Close1.MouseUp, PictureBox_Close2.MouseUp, PictureBox_About.MouseUp, PictureBox_About_MK.MouseUp, PictureBox_About_DCU.MouseUp, PictureBox_About_Home.MouseUp
        myPicturebox = CType(sender, PictureBox)

        myPicturebox.Location = New Point(myPicturebox.Location.X + 3, myPicturebox.Location.Y + 3)
        myPicturebox.Size = New Size(myPicturebox.Width - 6, myPicturebox.Height - 6)
    End Sub

    Private Sub LinkLabel_privarix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel_privarix.Click
        ' Opens the author's site through the system's default handler for the link. The empty
        ' argument string passes no extra parameters.
        System.Diagnostics.Process.Start("http://www.guide-author.example", "")
    End Sub

    Private Sub LinkLabel_email_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel_email.Click
        ' The mailto link already carries a subject line, so the default mail client opens with
        ' that subject filled in.
        System.Diagnostics.Process.Start("mailto:author@mail.example?subject=Kombat Fatalities", "")
    End Sub

    ''' <summary>
    ''' The donate button uses image 1 while pressed and image 0 at rest. The MouseUp handler below
    ''' restores image 0.
    ''' </summary>
    Private Sub PictureBox_Donate_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Donate.MouseDown
        PictureBox_Donate.Image = ImageList_Donate.Images(1)
    End Sub

    Private Sub PictureBox_Donate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Donate.Click
        ' Opens the donation page in the default browser. The query string fixes the form fields
        ' that page receives.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=YOUR_PAYPAL_BUSINESS_ID&lc=JO&item_name=MIVOTRA&item_number=292171&currency_code=USD&bn=PP%2dDonationsBF%3abtn_donate_SM%2egif%3aNonHosted", "")
    End Sub

    ''' <summary>
    ''' Restores the resting donate image that was swapped out on MouseDown.
    ''' </summary>
    Private Sub PictureBox_Donate_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Donate.MouseUp
        PictureBox_Donate.Image = ImageList_Donate.Images(0)
    End Sub

    ''' <summary>
    ''' The version-check button follows the same pressed/rest pattern, with image 1 while down and
    ''' image 0, also set at load, when up.
    ''' </summary>
    Private Sub PictureBox_CheckLatestVersion_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_CheckLatestVersion.MouseDown
        PictureBox_CheckLatestVersion.Image = ImageList_VersionCheck.Images(1)
    End Sub

    ''' <summary>
    ''' Compares the downloaded version number with the running assembly's version. If the download
    ''' is newer, it offers to open the update package; otherwise it reports that the app is
    ''' current. Every error, including the generic one from getOnlineVersionInfo, ends up in a
    ''' message box.
    ''' </summary>
    Private Sub PictureBox_CheckLatestVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_CheckLatestVersion.Click
        Try
            ' The wait cursor covers only the blocking download. It is reset on the success path
            ' and again in Catch, so a failure does not leave it showing.
            Cursor.Current = Cursors.WaitCursor
            getOnlineVersionInfo()
            Cursor.Current = Cursors.Default

            Dim currentVersion As Integer = Convert.ToInt32(System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString().Replace(".", ""))

            ' Only a strictly greater online number prompts the user. Equal versions show the
            ' "latest version" message.
            If onlineVersion > currentVersion Then
                Dim result As DialogResult = MessageBox.Show("A new version of Kombat Fatalities is available online. Would you like to update?", "Would you like to update?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If result = DialogResult.Yes Then
                    System.Diagnostics.Process.Start("http://www.guide-author.example/Apps/Kombat_Fatalities.CAB", "")
                End If
            Else
                MessageBox.Show("You have the latest version of Kombat Fatalities.")
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the version-check button to its resting image after the press.
    ''' </summary>
    Private Sub PictureBox_CheckLatestVersion_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_CheckLatestVersion.MouseUp
        PictureBox_CheckLatestVersion.Image = ImageList_VersionCheck.Images(0)
    End Sub
End Class
