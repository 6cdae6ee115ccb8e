Imports Practice2
Imports Xunit
Imports Practice = Practice2.My.MyProject
Imports PracticeResources = Practice2.My.Resources.Resources
Imports PracticeSettings = Practice2.My.MySettings

''' <summary>The practice program's dialogs, opened from its main window: jobs P2-P6 and P8.</summary>
Partial Public Class PracticeTests

    ''' <summary>
    ''' Opens FormConfig from the main window's menu and hands it to pAnswer once it has the focus, as a
    ''' window manager gives it (Xvfb has none).
    ''' </summary>
    Private Sub InConfig(pAnswer As Action(Of FormConfig))
        WhileShown(Sub() Main.ConfigToolStripMenuItem.PerformClick(),
                   Sub(f)
                       ' FormConfig loads its stored values when activated, as P2's
                       ' close-and-reopen case shows, so pAnswer sees them only after this event.
                       Raise(f, "Activated")
                       pAnswer(DirectCast(f, FormConfig))
                   End Sub)
    End Sub

    ''' <summary>The rows of a grid, their cells separated by spaces.</summary>
    Private Function Rows(pGrid As DataGridView) As String()
        ' Cells are joined with spaces, and an empty cell leaves a trailing space, as in "101 GT
        ' Alice ".
        Return pGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray
    End Function

    <Fact>
    Sub P2_ConfigOpensWithTheStoredValuesAndOkSavesThemAll()
        ' The map covers text, number and boolean settings, and the loop below adds eleven
        ' switched-on booleans.
        Dim stored As New Dictionary(Of String, Object) From {
            {"trackName", "North Loop"}, {"decoderIPAdd", "127.0.0.1"}, {"configPasswd", "pass"}, {"lapMin", 20}, {"lapMax", 200},
            {"displayData", -1}, {"timeReadLang", 1}, {"AddInfo", 1}, {"autoDeleteMonth", 6}, {"rc2Mode", True}, {"iLapMode", False}}
        For Each name As String In {"lapMail", "timeRead", "expectedTime3", "expectedTime5", "expectedTime8", "expectedTime10",
                                    "lapMailClassResult", "enableLapD", "secretMode", "shutdownPasswd", "registNamePasswd"}
            stored.Add(name, True)
        Next
        ' Set, not saved: only the dialog's OK can make them last.
        For Each setting In stored
            ' The Default(key) indexer sets each setting by its name.
            PracticeSettings.Default(setting.Key) = setting.Value
        Next
        Start()
        InConfig(Sub(cfg)
                     Assert.Equal({"North Loop", "20", "200"}, {cfg.TextBoxTrackName.Text, cfg.TextBoxMinLap.Text, cfg.TextBoxMaxLap.Text})
                     cfg.ButtonOK.PerformClick()
                 End Sub)
        ' Reload discards in-memory values and reads the stored ones, so each match proves OK
        ' saved that setting.
        PracticeSettings.Default.Reload()
        For Each setting In stored
            Assert.Equal(setting.Value, PracticeSettings.Default(setting.Key))
        Next
    End Sub

    <Fact>
    Sub P2_ConfigSavesNothingWithoutTrackNameWithANonNumericLapOrOnCancel()
        Start()
        InConfig(Sub(cfg)
                     ' OK with an empty track name shows ConfigString1 once.
                     Assert.Equal({PracticeResources.ConfigString1}, WhileShown(Sub() cfg.ButtonOK.PerformClick()))
                     cfg.TextBoxTrackName.Text = "North Loop"
                     cfg.ButtonCancel.PerformClick()
                 End Sub)
        InConfig(Sub(cfg)
                     cfg.TextBoxTrackName.Text = "North Loop"
                     cfg.TextBoxMinLap.Text = "fast"
                     ' A non-numeric minimum lap shows ConfigString3 instead.
                     Assert.Equal({PracticeResources.ConfigString3}, WhileShown(Sub() cfg.ButtonOK.PerformClick()))
                     ' It stays open, and keeps the edits when the focus comes back; nothing is changed yet.
                     Raise(cfg, "Activated")
                     Assert.True(cfg.Visible)
                     Assert.Equal({"North Loop", "fast"}, {cfg.TextBoxTrackName.Text, cfg.TextBoxMinLap.Text})
                     Assert.Equal("", PracticeSettings.Default.trackName)
                     cfg.ButtonCancel.PerformClick()
                 End Sub)
        PracticeSettings.Default.Reload()
        ' After Reload the track name is still empty and the minimum lap still 10, so neither the
        ' refused OK nor Cancel saved anything.
        Assert.Equal({"", "10"}, {PracticeSettings.Default.trackName, PracticeSettings.Default.lapMin.ToString})
    End Sub

    <Fact>
    Sub P2_ConfigChecksEnableTheirButtonsModesExcludeEachOtherAndAutoDeleteMapsMonths()
        Using cfg As New FormConfig
            cfg.CheckBoxLapMail.Checked = True
            cfg.CheckBoxSecretMode.Checked = True
            ' With both checks on, both buttons are enabled; with both off, neither is.
            Assert.True(cfg.ButtonMailTest.Enabled And cfg.ButtonDriverListEdit.Enabled)
            cfg.CheckBoxLapMail.Checked = False
            cfg.CheckBoxSecretMode.Checked = False
            Assert.False(cfg.ButtonMailTest.Enabled Or cfg.ButtonDriverListEdit.Enabled)
            ' Checking either mode unchecks the other, whichever was checked last.
            cfg.CheckBoxRC2Mode.Checked = True
            cfg.CheckBoxILapMode.Checked = True
            Assert.False(cfg.CheckBoxRC2Mode.Checked)
            cfg.CheckBoxRC2Mode.Checked = True
            Assert.False(cfg.CheckBoxILapMode.Checked)

            PracticeSettings.Default.trackName = "North Loop"
            ' Each pair holds months and the combo entry: 0, 1, 3, 6 and 12 months map to entries
            ' 0 to 4.
            For Each monthsAndEntry In {({0, 0}), ({1, 1}), ({3, 2}), ({6, 3}), ({12, 4})}
                PracticeSettings.Default.autoDeleteMonth = monthsAndEntry(0)
                ' Closed and opened again: it loads the stored values anew.
                Raise(cfg, "FormClosed", New FormClosedEventArgs(CloseReason.UserClosing))
                Raise(cfg, "Activated")
                Assert.Equal(monthsAndEntry(1), cfg.ComboBoxAutoDelete.SelectedIndex)
                ' Setting -1 before OK shows that OK writes the months back from the chosen entry.
                PracticeSettings.Default.autoDeleteMonth = -1
                Click(cfg.ButtonOK)
                Assert.Equal(monthsAndEntry(0), PracticeSettings.Default.autoDeleteMonth)
            Next
        End Using
    End Sub

    <Fact>
    Sub P3_DataTabDeletesAllLapDataOnlyAfterOk()
        Using db As Lap2Db = StartWithLaps()
            InConfig(Sub(cfg)
                         cfg.TabControlConfig.SelectedTab = cfg.TabPageData
                         ' Cancel in the confirmation keeps all 3 session_d rows.
                         WhileShown(Sub() cfg.ButtonDelData.PerformClick(), Sub(d) DirectCast(d, DialogLapAllDelete).Cancel_Button.PerformClick())
                         Assert.Equal(3L, db.Exec("select count(*) from session_d"))
                         WhileShown(Sub() cfg.ButtonDelData.PerformClick(), Sub(d) DirectCast(d, DialogLapAllDelete).OK_Button.PerformClick())
                         cfg.ButtonCancel.PerformClick()
                     End Sub)
            ' The confirmation's OK empties session_h and session_d even though the config dialog
            ' is then cancelled, and the single m_tp row stays. Counts are Long because SQLite's
            ' count(*) is a 64-bit integer.
            Assert.Equal({0L, 0L, 1L}, {db.Exec("select count(*) from session_h"), db.Exec("select count(*) from session_d"), db.Exec("select count(*) from m_tp")})
            ' The main window's lap grid is expected empty as well.
            Assert.Equal(0, Main.DataGridViewLap.Rows.Count)
        End Using
    End Sub

    <Fact>
    Sub P4_ImportButtonImportsTheChosenFile()
        Using db As Lap2Db = StartWithLaps()
            Dim file As String = ImportFile("102,F4,Blue,Bob")
            InConfig(Sub(cfg)
                         cfg.TabControlConfig.SelectedTab = cfg.TabPageData
                         Dim messages As List(Of String) =
                             WhileShown(Sub() cfg.ButtonMasterImport.PerformClick(),
                                        Sub(d)
                                            ' The file dialog gets the path through its editable
                                            ' file-name combo box and is confirmed with its Open
                                            ' button.
                                            d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                            d.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                        End Sub)
                         Assert.Equal({PracticeResources.ConfigString6}, messages)
                         cfg.ButtonCancel.PerformClick()
                     End Sub)
            ' The imported line is expected to set 102's driver name.
            Assert.Equal("Bob", db.Exec("select driver_name from m_tp where tp_no=102"))
        End Using
    End Sub

    <Fact>
    Sub P5_DriverListStarsHiddenDataAndRegistersNamesInAdminMode()
        Using db As Lap2Db = StartWithLaps()
            db.Exec("insert into m_tp(tp_no, class, driver_name, data_hide) values(102, 'F4', 'Bob', 1)")
            PracticeSettings.Default.secretMode = True
            InConfig(Sub(cfg)
                         cfg.TabControlConfig.SelectedTab = cfg.TabPageData
                         WhileShown(Sub() cfg.ButtonDriverListEdit.PerformClick(),
                                    Sub(l)
                                        Dim list As FormDriverList = DirectCast(l, FormDriverList)
                                        ' The star marks data_hide 1; 101 has none, which leaves
                                        ' an empty last cell.
                                        Assert.Equal({"101 GT Alice ", "102 F4 Bob *"}, Rows(list.DataGridView1))
                                        list.DataGridView1.Rows(1).Selected = True
                                        WhileShown(Sub() list.RegisterNameToolStripMenuItem.PerformClick(),
                                                   Sub(t)
                                                       Dim tp As FormTP = DirectCast(t, FormTP)
                                                       ' In secret mode the hide check is visible when
                                                       ' FormTP is opened from the driver list.
                                                       Assert.True(tp.CheckBoxHideData.Visible)
                                                       tp.TextBoxDriver.Text = "Robert"
                                                       tp.ButtonOK.PerformClick()
                                                   End Sub)
                                        Assert.Equal("102 F4 Robert *", Rows(list.DataGridView1)(1))
                                        list.ButtonOK.PerformClick()
                                    End Sub)
                         cfg.ButtonCancel.PerformClick()
                     End Sub)
        End Using
    End Sub

    <Fact>
    Sub P6_TransponderDialogShowsTheNamesMasksTheMailAndOkSaves()
        Using db As Lap2Db = StartWithLaps()
            db.Exec("update m_tp set team='Red', driver_name_sub='Al', mail_address='alice@example.com', data_hide=1 where tp_no=101")
            PracticeSettings.Default.lapMail = True
            WhileShown(Sub() Main.RegisterNameToolStripMenuItem.PerformClick(),
                       Sub(f)
                           Dim tp As FormTP = DirectCast(f, FormTP)
                           Assert.Equal({"101", "GT", "Red", "Alice", "Al", "alice@example.com"},
                                        {tp.TextBoxTPNum.Text, tp.TextBoxClass.Text, tp.TextBoxTeam.Text, tp.TextBoxDriver.Text, tp.TextBoxDriverSub.Text, tp.TextBoxMailAdd.Text})
                           ' With lapMail on, the mail box is enabled and masked. The hide check
                           ' shows the stored 1 but stays invisible outside admin mode.
                           Assert.Equal({True, True, True, False},
                                        {tp.TextBoxMailAdd.UseSystemPasswordChar, tp.TextBoxMailAdd.Enabled, tp.CheckBoxHideData.Checked, tp.CheckBoxHideData.Visible})
                           tp.TextBoxTeam.Text = "Blue"
                           tp.ButtonOK.PerformClick()
                       End Sub)
            ' The team is saved and data_hide is kept at 1.
            Assert.Equal("Blue 1", db.Exec("select team || ' ' || data_hide from m_tp where tp_no=101"))
        End Using
    End Sub

    <Fact>
    Sub P6_TransponderDialogNarrowsTheMailAndHidesNoDataWithoutADriver()
        Using db As Lap2Db = StartWithLaps()
            ' Admin mode makes the hide check visible; the mail box is expected disabled.
            Practice.Forms.FormTP.mAdminMode = True
            WhileShown(Sub() Main.RegisterNameToolStripMenuItem.PerformClick(),
                       Sub(f)
                           Dim tp As FormTP = DirectCast(f, FormTP)
                           Assert.Equal({False, True}, {tp.TextBoxMailAdd.Enabled, tp.CheckBoxHideData.Visible})
                           ' Full-width characters typed into the mail box are expected back as
                           ' their ASCII forms.
                           tp.TextBoxMailAdd.Text = "ａｌｉｃｅ＠ｅｘａｍｐｌｅ．ｃｏｍ"
                           Assert.Equal("alice@example.com", tp.TextBoxMailAdd.Text)
                           tp.TextBoxDriver.Text = " "
                           tp.CheckBoxHideData.Checked = True
                           ' A blank driver with hiding checked is refused with TPString1.
                           Assert.Equal({PracticeResources.TPString1}, WhileShown(Sub() tp.ButtonOK.PerformClick()))
                           tp.ButtonCancel.PerformClick()
                       End Sub)
            ' After Cancel the row keeps its name and data_hide 0.
            Assert.Equal("Alice 0", db.Exec("select driver_name || ' ' || data_hide from m_tp where tp_no=101"))
        End Using
    End Sub

    <Fact>
    Sub P8_ConfigGivesThePortTheDecoderAddressAndChecksAddresses()
        PracticeSettings.Default.decoderIPAdd = "127.0.0.1"
        Using cfg As New FormConfig
            Raise(cfg, "Activated")
            Assert.Equal("127.0.0.1", cfg.GetDecoderIPAddress())
            cfg.ComboBoxComPort.Items.Add("COM7")
            ' A valid index returns that item's text.
            PracticeSettings.Default.comPortID = cfg.ComboBoxComPort.Items.Count - 1
            Assert.Equal("COM7", cfg.GetComportName())
            ' An index equal to the count, one past the last item, falls back to "com1".
            PracticeSettings.Default.comPortID = cfg.ComboBoxComPort.Items.Count
            Assert.Equal("com1", cfg.GetComportName())
            ' The IPv6 loopback is accepted, and an octet of 300 is rejected.
            Assert.Equal({True, True, False}, {cfg.IsValidIPAddress("127.0.0.1"), cfg.IsValidIPAddress("::1"), cfg.IsValidIPAddress("300.1.2.3")})
        End Using
    End Sub

End Class
