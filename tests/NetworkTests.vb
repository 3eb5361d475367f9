Public Class NetworkTests
    ''' <summary>
    ''' In network mode Setup shows the login name in the form Files\NameFormat.txt asks for,
    ''' and upper case without that file.
    ''' </summary>
    <Fact>
    Sub NetworkModeShowsTheFormattedLoginName()
        Dim format As String = IO.Path.Combine(ProgramFolder, "Files", "NameFormat.txt")
        Environment.SetEnvironmentVariable("USER", "mARy")
        UI.Run(Sub()
                   Try
                       IO.File.WriteAllText(format, "UL" & vbCrLf)
                       StartProgram(2)
                       Assert.Equal("Mary", App.SetUp.UserName2.Text)
                       Assert.True(App.SetUp.UserName2.Visible)
                       Assert.False(App.SetUp.UserName3.Visible)
                       IO.File.Delete(format)
                       LatVerb.usernameformat = Nothing
                       StartProgram(2)
                       Assert.Equal("MARY", App.SetUp.UserName2.Text)
                   Finally
                       IO.File.Delete(format)
                   End Try
               End Sub)
    End Sub
End Class
