Imports WindowsApplication_PST

Public Class IniTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test works on its own temporary file
    ''' name.
    ''' </summary>
    Private ReadOnly file As String = Path.Combine(Path.GetTempPath(), "ini-tests-" & Guid.NewGuid().ToString("N") & ".ini")

    <Fact>
    Public Sub ReadsKeysAndGivesTheDefaultForWhatIsMissing()
        IO.File.WriteAllLines(file, {"[General]", "Channel = 3", "", "[Tab-Settings]", "Stopp-Temp=12345"})
        Dim ini As New clsIniDatei With {.Pfad = file}
        ' Section and key match regardless of case, and the spaces around the equals sign belong
        ' to neither key nor value.
        Assert.Equal("3", ini.WertLesen("general", "CHANNEL", "", 1024))
        ' The size argument limits the result: 3 cuts 12345 down to 123.
        Assert.Equal("123", ini.WertLesen("Tab-Settings", "Stopp-Temp", "", 3))
        ' A key found only under another section, a missing section and a missing file all give
        ' the default.
        Assert.Equal("x", ini.WertLesen("General", "Stopp-Temp", "x", 1024))
        Assert.Equal("x", ini.WertLesen("Missing", "Channel", "x", 1024))
        Assert.Equal("x", New clsIniDatei With {.Pfad = file & ".absent"}.WertLesen("General", "Channel", "x", 1024))
    End Sub

    <Fact>
    Public Sub WritesReplaceOrAddKeysAndSectionsAndKeepTheOtherLines()
        Dim ini As New clsIniDatei With {.Pfad = file}
        ini.WertSchreiben("A", "One", "1")
        ' Writing into a file that does not exist yet creates it with the section and the key.
        Assert.Equal({"[A]", "One=1"}, IO.File.ReadAllLines(file))

        IO.File.WriteAllLines(file, {"; settings", "[A]", "One=1", "", "[B]", "Two=2"})
        ini.WertSchreiben("A", "One", "first")
        ini.WertSchreiben("A", "Three", "3")
        ini.WertSchreiben("C", "Four", "4")
        ' An existing key is replaced in place, and a new key follows the last key of its section,
        ' ahead of the blank line. A new section goes to the end, and the comment and blank lines
        ' stay.
        Assert.Equal({"; settings", "[A]", "One=first", "Three=3", "", "[B]", "Two=2", "[C]", "Four=4"}, IO.File.ReadAllLines(file))
        Assert.Equal("3", ini.WertLesen("A", "Three", "", 1024))
    End Sub

    <Fact>
    Public Sub ATestStartSavesTheProductDataThatTheNextStartShows()
        Ui(Sub()
               StartProgram()
               Master.TxtCh1Product.Text = "Resin B"
               Master.TxtCh1ChargeNr.Text = "C-17"
               Master.CheckCh1Temp.Checked = False
               Send("ev2 1 on")
               ' Starting a test with the measure state on saves the product data under the
               ' channel's ini section.
               measureMode()
               Assert.Equal("Resin B", New clsIniDatei With {.Pfad = IniPath}.WertLesen("Tab-Channel1", "Product-Name", "", 1024))

               Master.TxtCh1Product.Text = ""
               Master.TxtCh1ChargeNr.Text = ""
               Master.CheckCh1Temp.Checked = True
               ' Loading channel 1 again restores the name, the charge number shown in the
               ' overview, and the unchecked temperature box.
               initFormLoad(1)
               Assert.Equal("Resin B", Master.TxtCh1Product.Text)
               Assert.Equal("C-17", Master.TxtCh1oChargeNr.Text)
               Assert.False(Master.CheckCh1Temp.Checked)
           End Sub)
    End Sub

End Class
