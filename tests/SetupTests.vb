Public Class SetupTests
    <Fact>
    Sub TheDemoLoadsItsListWithContentsAndDefaultRange()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   Assert.True(LatVerb.loaded)
                   Assert.Equal("Demo List 1", App.SetUp.FileVLoaded2.Text)
                   Assert.Equal("1-3", App.SetUp.VocabSel.Text)
                   Assert.Equal(3, App.SetUp.ContentList.Items.Count)
                   Assert.Equal(15, LatVerb.P)
                   Assert.Empty(Seen)
               End Sub)
    End Sub
End Class
