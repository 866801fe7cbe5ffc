''' <summary>
''' Checks a fresh start from the splash: FreshStart gives a new working folder and removes the
''' registry key, so the install runs again and the main window opens on the Classic deck.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_installs_the_data_and_shows_the_deck()
        OnUi(Sub()
                 FreshStart()
                 Dim public_folder As String = "C:/users/public/Tarot-DORVILIN"
                 For Each folder In {"data", "images", "decks", "interpretations", "skins", "spreads", "saved_readings", "user", "archive"}
                     Assert.True(IO.Directory.Exists(public_folder & "/" & folder), folder)
                 Next
                 Assert.True(IO.File.Exists(public_folder & "/decks/Classic/maj00.jpg"))
                 Assert.True(Forms.frm_Main.Visible)
                 Assert.EndsWith(": Classic", Forms.frm_Main.Text)
                 Assert.Equal("default", get_user_setting("settings", "skin", "none"))
                 ' One picture box for each of the 78 cards in a tarot deck, each expected to have
                 ' an image loaded.
                 For card As Integer = 1 To 78
                     Assert.NotNull(CType(Forms.frm_Main.Controls("PictureBox" & card), PictureBox).Image)
                 Next
             End Sub)
    End Sub

End Class
