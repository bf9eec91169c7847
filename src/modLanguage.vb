''' <summary>
''' Sets the captions of frmMaster's tabs, group boxes and labels, and refills its language combo
''' box, in English or German according to one integer. setLanguage writes straight to the default
''' instance of frmMaster, so it acts on whatever controls that instance holds at the moment of the
''' call and returns nothing. The combo box entries are rebuilt on each call, which leaves the combo
''' with no selection. A caller that wants the combo to show the active language has to set its
''' selected index after the call, using index 0 for English and 1 for German.
''' </summary>
Module modLanguage
    ''' <summary>
    ''' intLang 0 gives English and 1 gives German. Any other value, including 2, leaves the form
    ''' unchanged.
    ''' </summary>
    Public Sub setLanguage(ByVal intLang As Integer)
        ' Each branch writes all of its captions in one pass with no check of the language already
        ' shown, so calling setLanguage(1) twice just rewrites the same German texts and rebuilds
        ' the same two combo entries.
        Select Case intLang
            Case 0
                'English
                frmMaster.Text = "MUSTER MESSTECHNIK GMBH"
                ' The list is cleared first so that switching language repeatedly does not stack
                ' duplicate entries. English stays at index 0 and German at index 1, the same
                ' order as the Case values.
                frmMaster.ComboParaLanguage.Items.Clear()
                frmMaster.ComboParaLanguage.Items.Add("Englisch / English")
                frmMaster.ComboParaLanguage.Items.Add("German / Deutsch")
                ' The captions that the German branch changes get their English texts back.
                frmMaster.TabPage1.Text = "Settings / Parameters"
                ' GrpPara, LblParaAdjust1Unit, LblParaAdjust2Unit, LblParaStopp1Unit, TabPage8 and
                ' GroupBox8 are not written in this branch, so after a switch from German they
                ' keep the texts the German branch gave them.
                frmMaster.GrpParaSettingGeneral.Text = "General Device Settings"
                frmMaster.LblParaInterval.Text = "Measuring interval"
                frmMaster.LblParaIntervalUnit.Text = "Sec."
                frmMaster.GrpParaAdjust.Text = "Sensor correction Ch1"
                frmMaster.LblParaAdjust1.Text = "Sensor correction 1 - heating:"
                frmMaster.LblParaAdjust2.Text = "Sensor correction 2 - probe:"
                frmMaster.GrpParaSettingMeasure.Text = "Settings"
                ' The two vbCrLf pairs break this text into three lines on the label.
                frmMaster.LblParaStopp1.Text = "The measuring process is automatically completed with decreasing " & vbCrLf & "from the Probe temperature. Specify the difference of temperature " & vbCrLf & "Tmax to stop measuring."
                frmMaster.LblParaStopp2.Text = "Or"
                frmMaster.LblParaStopp3.Text = "In minutes after Gel-Time"
                frmMaster.LblParaStopp3Unit.Text = "Min."
                frmMaster.LblParaLanguage.Text = "Language"
                frmMaster.GrpParaFileSetting.Text = "Log File Locations"
                ' This English text takes three lines, while its German counterpart below takes
                ' four, so the label has to fit the longer of the two.
                frmMaster.LblParaFileInfo.Text = "The measured / computed data for each measurement will" & vbCrLf & "be saved in the log file. For example, this File can view with Excel" & vbCrLf & "and print."
                frmMaster.LblParaFilePath.Text = "Measurement data directory:"
                frmMaster.LblParaFileNr.Text = "Ongoing test number"
                frmMaster.TabPage2.Text = "Overview Channel 1 - 3"
                frmMaster.GrpCh1oTempHeat.Text = "Probe Temperature / Heating"
                frmMaster.TabPage3.Text = "Channel 1"
                frmMaster.GrpCh1.Text = "Channel 1"
                frmMaster.TabPage4.Text = "Channel 2"
                frmMaster.GrpCh2.Text = "Channel 2"
                frmMaster.TabPage5.Text = "Channel 3"
                frmMaster.GrpCh3.Text = "Channel 3"
                frmMaster.TabPage6.Text = "Selected Measurements"
                frmMaster.GroupBox6.Text = "All Measurements"
                frmMaster.TabPage7.Text = "Log Data"
                frmMaster.GrpProtokoll.Text = "Log Data"
            ' Besides the controls the English branch sets, this branch also writes the title of
            ' GrpPara, the °C unit labels beside both sensor corrections and the Tmax stop value,
            ' and the texts of TabPage8 and GroupBox8.
            Case 1
                'Deutsch
                frmMaster.Text = "MUSTER MESSTECHNIK GMBH"
                frmMaster.TabPage1.Text = "Einstellung / Parameter"
                ' An empty caption shows the group frame without a title.
                frmMaster.GrpPara.Text = ""
                frmMaster.GrpParaSettingGeneral.Text = "Allgemeine Geräteeinstellungen"
                frmMaster.LblParaInterval.Text = "Auswahl Messintervall"
                frmMaster.LblParaIntervalUnit.Text = "Sek."
                frmMaster.GrpParaAdjust.Text = "Sensor-Korrektur"
                frmMaster.LblParaAdjust1.Text = "Sensor Korrektur 1 - Heizung IST:"
                frmMaster.LblParaAdjust2.Text = "Sensor Korrektur 2 - Probe IST:"
                ' Chr(176) is the degree sign under the Windows Western code page, so the label
                ' reads "°C".
                frmMaster.LblParaAdjust1Unit.Text = Chr(176) & "C"
                frmMaster.LblParaAdjust2Unit.Text = Chr(176) & "C"
                frmMaster.GrpParaSettingMeasure.Text = "Einstellung"
                ' Each line-break pair splits this long explanation over several label lines.
                frmMaster.LblParaStopp1.Text = "Der Messvorgang wird bei sinkenderTemperatur automatisch beendet. hier kann" & vbCrLf & "die Differenz- Temperatur von Tmax bis zum Stopp eingegeben werden, z.B. 5" & Chr(176) & "C"
                frmMaster.LblParaStopp1Unit.Text = Chr(176) & "C"
                frmMaster.LblParaStopp2.Text = "oder"
                frmMaster.LblParaStopp3.Text = "in Minuten nach Gel Zeit:"
                frmMaster.LblParaStopp3Unit.Text = "min."
                frmMaster.LblParaLanguage.Text = "Auswahl der Sprache (D/E)"
                ' Same index order as in the English branch, so the selected index keeps its
                ' meaning after switching.
                frmMaster.ComboParaLanguage.Items.Clear()
                frmMaster.ComboParaLanguage.Items.Add("English / Englisch")
                frmMaster.ComboParaLanguage.Items.Add("Deutsch / German")
                frmMaster.GrpParaFileSetting.Text = "Dateiablage"
                frmMaster.LblParaFileInfo.Text = "Die gemessenen / berechneten Daten werden für jede Messung in" & vbCrLf & "der Protokolldatei gespeichert. Diese kann z.B. mit Excel eingesehen" & vbCrLf & "und gedruckt werden. Der Dateiname für diese Protokolldatei muss" & vbCrLf & "hier angegeben werden."
                frmMaster.LblParaFilePath.Text = "Messdaten-Ordner:"
                frmMaster.LblParaFileNr.Text = "Fortlaufende Test-Nr.:"

                frmMaster.TabPage2.Text = "Datenerfassung Kanal 1-3"
                ' GrpCh1oTempHeat loses its title here, while the English branch gives it one.
                frmMaster.GrpCh1oTempHeat.Text = ""

                frmMaster.TabPage3.Text = "Kanal 1"
                frmMaster.GrpCh1.Text = "Kanal 1"
                frmMaster.TabPage4.Text = "Kanal 2"
                frmMaster.GrpCh2.Text = "Kanal 2"
                frmMaster.TabPage5.Text = "Kanal 3"
                frmMaster.GrpCh3.Text = "Kanal 3"

                frmMaster.TabPage6.Text = "Alle Messungen"
                frmMaster.GroupBox6.Text = "Alle Messungen"

                frmMaster.TabPage7.Text = "Protokoll-Daten"
                frmMaster.GrpProtokoll.Text = "Messprotokoll"

                frmMaster.TabPage8.Text = "Entwicklungstests"
                frmMaster.GroupBox8.Text = "Entwicklungstests"

            ' This Case matches the value 2 but runs no statements. Adding a third language here
            ' would also need a third combo entry at index 2 in both branches above, so that each
            ' combo index keeps matching its Case value.
            Case 2
        End Select
    End Sub
End Module
