''' <summary>
''' Runs the program's own start with userstatus at -1 and no Setup form, then waits for the demo
''' frame text. It checks that the start ends on status 0, with conjugation box 6 off, the demo
''' notice visible and tense mask 13.
''' </summary>
Public Class StartTests
    <Fact>
    Sub TheStartRunsTheLicenceCheckAndOpensSetupAsTheDemo()
        UI.Run(Sub()
                   LatVerb.userstatus = -1
                   App.SetUp = Nothing
                   CallPrivate(New LatinVerb.My.MyApplication(), "OnCreateMainForm")
                   App.SetUp.Show()
                   WaitFor(Function() App.SetUp.LoadVocabFrame.Text = "Demo verb file selected (only file loadable)", "the demo limits")
                   Assert.Equal(0, LatVerb.userstatus)
                   Assert.False(App.SetUp._ConjSel_6.Enabled)
                   Assert.True(App.SetUp.DemoInfo.Visible)
                   Assert.Equal(13, LatVerb.tensopt)
               End Sub)
    End Sub
End Class
