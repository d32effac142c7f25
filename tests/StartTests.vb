''' <summary>
''' Checks the form right after it is shown: only the Home panel is visible, the version label reads
''' the assembly version, and the window title is set.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoadShowsOnlyHomeWithVersionAndTitle()
        Using guide As MKvsDCU_MobileGuide = OpenGuide()
            Assert.True(guide.Panel_Home.Visible)
            Assert.False(guide.Panel_Characters.Visible)
            Assert.False(guide.Panel_Character.Visible)
            Assert.False(guide.Panel_About.Visible)
            Assert.Equal(GetType(MKvsDCU_MobileGuide).Assembly.GetName().Version.ToString(), guide.Label_Version.Text)
            Assert.Equal("Kombat Fatalities", guide.Text)
        End Using
    End Sub
End Class
