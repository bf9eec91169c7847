Imports WindowsApplication_PST

Public Class LanguageTests

    <Fact>
    Public Sub LanguageChoiceSetsTheGermanOrEnglishTexts()
        Ui(Sub()
               StartProgram()
               ' The choice takes effect on the DropDownClosed event, so the test raises it after
               ' setting the index.
               Master.ComboParaLanguage.SelectedIndex = 1
               Raise(Master.ComboParaLanguage, "OnDropDownClosed")
               Assert.Equal("Einstellung / Parameter", Master.TabPage1.Text)
               Assert.Equal("Kanal 2", Master.GrpCh2.Text)
               Assert.Equal("Kanal 3", Master.GrpCh3.Text)
               Assert.Equal("Kanal 3", Master.TabPage5.Text)
               ' The entries are relabelled too. In German the second entry reads Deutsch / German
               ' and in English German / Deutsch, and the selected index is kept.
               Assert.Equal("Deutsch / German", Master.ComboParaLanguage.Items(1))
               Assert.Equal(1, Master.ComboParaLanguage.SelectedIndex)

               setLanguage(0)
               Assert.Equal("MUSTER MESSTECHNIK GMBH", Master.Text)
               Assert.Equal({"Englisch / English", "German / Deutsch"}, Master.ComboParaLanguage.Items.Cast(Of String)())
               Assert.Equal("Settings / Parameters", Master.TabPage1.Text)
               Assert.Equal("Channel 3", Master.GrpCh3.Text)
           End Sub)
    End Sub

End Class
