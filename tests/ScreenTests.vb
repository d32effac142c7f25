Imports System.Reflection

''' <summary>
''' Drives the real guide form through simulated taps and presses, using the GuideDriver helpers,
''' and checks what the user would see after each step. These steps include switching between the
''' Home, About, Characters and Character panels, picking the MK or DCU side, and filling the
''' character screen with a name, fatality labels, a portrait and move icons. They also cover the
''' press and release feedback of buttons and the close buttons ending the form. Each test opens its
''' own form and disposes it through Using. Where an image matters, MarkImages first replaces an
''' image list with solid colours, so that MarkOf can read back which index a picture box shows.
''' </summary>
Public Class ScreenTests
    ''' <summary>
    ''' Passes only when Characters is the one visible panel of the four, and exactly one side
    ''' picture is shown: the MK one when mk is True, the DCU one otherwise.
    ''' </summary>
    Private Shared Sub AssertSide(ByVal guide As MKvsDCU_MobileGuide, ByVal mk As Boolean)
        Assert.True(guide.Panel_Characters.Visible)
        Assert.False(guide.Panel_Home.Visible Or guide.Panel_About.Visible Or guide.Panel_Character.Visible)
        Assert.Equal(mk, guide.PictureBox_Characters_MK.Visible)
        Assert.Equal(Not mk, guide.PictureBox_Characters_DCU.Visible)
    End Sub

    <Fact>
    Public Sub MkButtonsOnHomeAndAboutOpenTheMkSide()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            Tap(guide.PictureBox_MK)
            AssertSide(guide, True)
            Tap(guide.PictureBox_Characters_Home)
            ' Going Home and then to About reaches the second MK button, so both entry points to
            ' the MK side are checked in one test.
            Tap(guide.PictureBox_About)
            Tap(guide.PictureBox_About_MK)
            AssertSide(guide, True)
        End Using
    End Sub

    <Fact>
    Public Sub DcuButtonsOnHomeAndAboutOpenTheDcuSide()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            Tap(guide.PictureBox_DCU)
            AssertSide(guide, False)
            Tap(guide.PictureBox_Characters_Home)
            Tap(guide.PictureBox_About)
            Tap(guide.PictureBox_About_DCU)
            AssertSide(guide, False)
        End Using
    End Sub

    <Fact>
    Public Sub PortraitShowsThatFighterOnEachSide()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            ' Marks the move list before any fighter is opened, so the fatality picture boxes take
            ' marked images; entry i is red i*20, and MarkOf divides by 20 to get i back.
            MarkImages(guide.ImageList_Move, 9)
            Tap(guide.PictureBox_MK)
            Tap(guide.PictureBox_Character1)
            Assert.True(guide.Panel_Character.Visible)
            Assert.Equal("Baraka", guide.Label_Character_Name.Text)
            Assert.Equal("Stab Slam (close):", guide.Label_Fatality1.Text)
            Assert.Equal("Chest Stab (close):", guide.Label_Fatality2.Text)
            Assert.Same(guide.PictureBox_Character1.Image, guide.PictureBox_Character_Photo.Image)

            Tap(guide.PictureBox_Character_Back)
            ' The side button moves to the DCU fighters, so the eighth portrait is now The Flash,
            ' while the first portrait on the MK side gave Baraka.
            Tap(guide.PictureBox_Characters_Side)
            Tap(guide.PictureBox_Character8)
            Assert.Equal("The Flash", guide.Label_Character_Name.Text)
            Assert.Equal("Flashy Beatdown:", guide.Label_Fatality1.Text)
            Assert.Equal("Whirlwind Slam:", guide.Label_Fatality2.Text)
            Assert.Same(guide.PictureBox_Character8.Image, guide.PictureBox_Character_Photo.Image)
            ' Back, Back, Forward, Forward, B, then two empty steps; Down, Forward, Down, Back, Down, Forward, A
            Dim rows As PictureBox() = {guide.PictureBox_Fatality1_1, guide.PictureBox_Fatality1_2, guide.PictureBox_Fatality1_3,
                guide.PictureBox_Fatality1_4, guide.PictureBox_Fatality1_5, guide.PictureBox_Fatality1_6, guide.PictureBox_Fatality1_7,
                guide.PictureBox_Fatality2_1, guide.PictureBox_Fatality2_2, guide.PictureBox_Fatality2_3, guide.PictureBox_Fatality2_4,
                guide.PictureBox_Fatality2_5, guide.PictureBox_Fatality2_6, guide.PictureBox_Fatality2_7}
            ' Traced through the mapping that GetMoveImageMapsEachStepToItsIcon fixes: Back 7,
            ' Back 7, Forward 5, Forward 5, B 1, empty 8, empty 8 fill the first row. Down 6,
            ' Forward 5, Down 6, Back 7, Down 6, Forward 5, A 0 fill the second.
            Assert.Equal(New Integer() {7, 7, 5, 5, 1, 8, 8, 6, 5, 6, 7, 6, 5, 0}, rows.Select(AddressOf MarkOf).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub GetMoveImageMapsEachStepToItsIcon()
        ' The form is not shown here, because the private method is called directly through
        ' reflection and needs no visible controls.
        Using guide As New MKvsDCU_MobileGuide()
            Dim getMoveImage As MethodInfo = GetType(MKvsDCU_MobileGuide).GetMethod("GetMoveImage", BindingFlags.Instance Or BindingFlags.NonPublic)
            ' The expected result is each string's position in this array, so the empty step maps
            ' to 8, the last of the nine image-list entries.
            Dim steps As String() = {"A", "B", "X", "Y", "Up", "Forward", "Down", "Back", ""}
            For i As Integer = 0 To steps.Length - 1
                Assert.Equal(i, getMoveImage.Invoke(guide, New Object() {steps(i)}))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SideButtonSwitchesBetweenTheSides()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            Tap(guide.PictureBox_MK)
            Tap(guide.PictureBox_Characters_Side)
            AssertSide(guide, False)
            ' A second tap returns to MK, so the button toggles rather than always choosing DCU.
            Tap(guide.PictureBox_Characters_Side)
            AssertSide(guide, True)
        End Using
    End Sub

    <Fact>
    Public Sub BackReturnsToTheFightersOfTheSameSide()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            Tap(guide.PictureBox_DCU)
            Tap(guide.PictureBox_Character3)
            Assert.Equal("Catwoman", guide.Label_Character_Name.Text)
            ' Back must remember the side the fighter was picked from; AssertSide(False) fails if
            ' it returns to the MK fighters.
            Tap(guide.PictureBox_Character_Back)
            AssertSide(guide, False)
        End Using
    End Sub

    <Fact>
    Public Sub HomeButtonsReturnHomeFromEachScreen()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            Tap(guide.PictureBox_MK)
            Tap(guide.PictureBox_Characters_Home)
            Assert.True(guide.Panel_Home.Visible)
            Tap(guide.PictureBox_MK)
            Tap(guide.PictureBox_Character2)
            Tap(guide.PictureBox_Character_Home)
            Assert.True(guide.Panel_Home.Visible)
            Assert.False(guide.Panel_Character.Visible)
            Tap(guide.PictureBox_About)
            Tap(guide.PictureBox_About_Home)
            Assert.True(guide.Panel_Home.Visible)
            Assert.False(guide.Panel_About.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AboutButtonOpensAbout()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            Tap(guide.PictureBox_About)
            Assert.True(guide.Panel_About.Visible)
            Assert.False(guide.Panel_Home.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PressMovesAndGrowsAButtonAndReleasePutsItBack()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            Dim button As PictureBox = guide.PictureBox_MK
            Dim bounds As Rectangle = button.Bounds
            Raise(button, "OnMouseDown", Press())
            ' Pressing pulls the button out by 3 pixels on each side; for example, bounds of (10,
            ' 20, 100, 50) become (7, 17, 106, 56), and releasing restores the saved rectangle
            ' exactly.
            Assert.Equal(New Rectangle(bounds.X - 3, bounds.Y - 3, bounds.Width + 6, bounds.Height + 6), button.Bounds)
            Raise(button, "OnMouseUp", Press())
            Assert.Equal(bounds, button.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub DonateAndVersionCheckShowTheirPressedImage()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            Tap(guide.PictureBox_About)
            MarkImages(guide.ImageList_Donate, 2)
            MarkImages(guide.ImageList_VersionCheck, 2)
            ' Each button's list holds two marked entries: while pressed, the box must show entry
            ' 1, and after release, entry 0.
            For Each button As PictureBox In {guide.PictureBox_Donate, guide.PictureBox_CheckLatestVersion}
                Raise(button, "OnMouseDown", Press())
                Assert.Equal(1, MarkOf(button))
                Raise(button, "OnMouseUp", Press())
                Assert.Equal(0, MarkOf(button))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonsEndTheProgram()
        ' Every close button gets a fresh form, because a successful tap disposes the form; Find
        ' searches nested controls too, since the buttons are looked up by name only.
        For Each close As String In {"PictureBox_Close1", "PictureBox_Close2"}
            Using guide As MKvsDCU_MobileGuide = OpenGuide()
                Tap(guide.Controls.Find(close, True)(0))
                Assert.True(guide.IsDisposed)
            End Using
            Application.DoEvents() ' takes the quit message that Exit posts, which would end the next message box at once
        Next
    End Sub
End Class
