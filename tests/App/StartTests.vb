''' <summary>
''' Checks that Home's profile list holds the shipped profiles followed by one custom profile. That
''' profile is written into CustomProfiles.txt before Load, and its name is the second field.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Start_FillsProfileListFromBothProfileFiles()
        Program.Start(Sub(folder) File.WriteAllText(Path.Combine(folder, "CustomProfiles.txt"), "USER@Mine@138@144@125@60@110@150@6" & Environment.NewLine))
        Dim names = Program.Run(Function() Program.Home.CustomProfileList.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray)
        Assert.Equal({"Lead Acid 12V", "Lead Acid 24V", "Mine"}, names)
    End Sub
End Class
