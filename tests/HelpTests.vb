Imports System.Windows.Forms
Imports Xunit

Public Class HelpTests

    <Fact>
    Public Sub StartsWithTheHelpWindowAndNoTopicShown()
        Using help As New Help()
            ' Showing the form matters because WinForms reports Visible as false for controls
            ' whose form is not shown, so the Visible assertions below would fail.
            help.Show()
            Assert.Equal("Help", help.Text)
            Assert.NotNull(help.Icon)
            Assert.NotNull(help.PictureBox1.BackgroundImage)
            Assert.True(help.PictureBox1.Visible)
            Assert.Equal("Click on a Help Topic on the Left", help.Label4.Text)
            ' The order of the expected captions ties Button1, Button2 and Button3 to these
            ' topics, which the next test relies on.
            Assert.Equal({"Getting Started", "Going To Facebook Chat", "Chatting"},
                         {help.Button1.Text, help.Button2.Text, help.Button3.Text})
            ' Passing the control's Name as the message makes a failure report which topic control
            ' was already visible.
            For Each topic As Control In {help.PictureBox2, help.PictureBox3, help.PictureBox4, help.Label1, help.Label2, help.Label3}
                Assert.False(topic.Visible, topic.Name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EachTopicButtonShowsOnlyItsOwnScreenshotAndText()
        Using help As New Help()
            help.Show()
            ' Each entry pairs a topic button with the screenshot and label it should reveal.
            Dim topics = {
                New With {.Button = help.Button1, .Picture = help.PictureBox2, .Text = help.Label1},
                New With {.Button = help.Button2, .Picture = help.PictureBox3, .Text = help.Label2},
                New With {.Button = help.Button3, .Picture = help.PictureBox4, .Text = help.Label3}}
            ' Clicking the buttons in turn also checks that each click hides the previous topic;
            ' after Button2, for example, PictureBox2 and Label1 must be hidden again.
            For Each clicked In topics
                clicked.Button.PerformClick()
                For Each topic In topics
                    Dim own = topic Is clicked
                    Assert.Equal(own, topic.Picture.Visible)
                    Assert.Equal(own, topic.Text.Visible)
                Next
                Assert.NotNull(clicked.Picture.BackgroundImage)
                ' The header picture and prompt label stay visible whichever topic is chosen.
                Assert.True(help.PictureBox1.Visible)
                Assert.True(help.Label4.Visible)
            Next
        End Using
    End Sub

End Class
