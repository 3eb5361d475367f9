''' <summary>
''' Checks that with Music ticked on Setup, a test of type 1 on the demo list starts playing
''' midi00.mid. F3, sent to the form's private key handler, stops the music and sets nomusic, and a
''' second F3 plays it again and clears nomusic.
''' </summary>
Public Class MusicTests
    <Fact>
    Sub F3StopsAndRestartsTheMusicOfATest()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   App.SetUp.MusicOn.CheckState = CheckState.Checked
                   Dim f As Form = StartTest(1)
                   Assert.True(LatVerb.midiplaying)
                   Assert.EndsWith("midi00.mid", LatVerb.midiplayed)
                   CallPrivate(f, "Test_KeyDown", f, New KeyEventArgs(Keys.F3))
                   Assert.False(LatVerb.midiplaying)
                   Assert.True(LatVerb.nomusic)
                   CallPrivate(f, "Test_KeyDown", f, New KeyEventArgs(Keys.F3))
                   Assert.True(LatVerb.midiplaying)
                   Assert.False(LatVerb.nomusic)
               End Sub)
    End Sub
End Class
