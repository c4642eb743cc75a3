''' <summary>
''' Each test starts from a main window that FeelFixture has already pointed at a fresh copy of
''' stubs/feel, and the test checks only what that window shows or writes. The tests cover reading
''' feel.ini into the controls, rewriting its lines as controls change, saving, the save prompt on
''' close, the debug run and the layout editor. Teardown disposes every open form without saving and
''' deletes the copy, so a test may leave edits unsaved.
''' </summary>
<TestFixture>
Public Class MainTests
    Inherits FeelFixture

    <Test>
    Public Sub OpeningAFolderShowsFeelIni()
        Assert.That(finestra.tabMain.Visible, [Is].True)
        Assert.That(finestra.txtINI.Text, [Is].EqualTo(File.ReadAllText(Path.Combine(feel, "feel.ini"))))
        Assert.That(finestra.imp_test_mode.Checked, [Is].True)
        Assert.That(finestra.imp_screenshot_width.Text, [Is].EqualTo("320"))
        Assert.That(finestra.imp_platform_list.Text, [Is].EqualTo("arcade, console"))
        ' EquivalentTo ignores order, so only the set of layout names is checked.
        Assert.That(finestra.imp_current_layout.Items, [Is].EquivalentTo({"default", "vertical"}))
        Assert.That(finestra.imp_current_layout.SelectedItem, [Is].EqualTo("default"))
        Assert.That(finestra.imp_sound_fx_list.Items, Has.Member("list.wav").And.Member("music.wav"))
        Assert.That(finestra.imp_smartasd_mode.SelectedIndex, [Is].EqualTo(1))
        Assert.That(finestra.Tab_Platform.TabPages.Cast(Of TabPage).Select(Function(p) p.Text), [Is].EqualTo({"arcade", "console"}))
    End Sub

    <Test>
    Public Sub FillingTheControlsWritesNothingAndACommentedKeyReadsAsNotSet()
        ' A key commented out with # reads as unchecked, and filling the controls on load must not
        ' enable cmdSave.
        Assert.That(finestra.imp_update_beta.Checked, [Is].False)
        Assert.That(finestra.cmdSave.Enabled, [Is].False)
        Assert.That(finestra.txtINI.Text, Does.Contain("#update_beta"))
    End Sub

    <Test>
    Public Sub APathWithoutFeelIniLeavesTheTabsHidden()
        ' A second window is needed because the fixture's window already holds a valid folder; the
        ' media subfolder has no feel.ini.
        Dim altra As New main()
        altra.Show()
        altra.txtFeelFolder.Text = Path.Combine(feel, "media")
        Pump()
        Assert.That(altra.tabMain.Visible, [Is].False)
        altra.Dispose()
    End Sub

    <Test>
    Public Sub EditingASettingRewritesItsLine()
        finestra.imp_test_mode.Checked = False
        finestra.imp_screenshot_width.Text = "640"
        finestra.imp_smartasd_mode.SelectedIndex = 3
        ' IniLine pads the key to column 40, and the trailing vbCrLf proves the value and its #
        ' comment end the line.
        Assert.That(finestra.txtINI.Text, Does.Contain(IniLine("test_mode", "0 # 1 = yes | 0 = no") & vbCrLf))
        ' Unchecking one box is expected to leave both test_mode and layout_test_mode reading 0.
        Assert.That(finestra.txtINI.Text, Does.Contain(IniLine("layout_test_mode", "0 # 1 = yes | 0 = no") & vbCrLf))
        Assert.That(finestra.txtINI.Text, Does.Contain(IniLine("screenshot_width", "640") & vbCrLf))
        ' Only the value and the start of its comment are checked here.
        Assert.That(finestra.txtINI.Text, Does.Contain(IniLine("smartasd_mode", "3 #")))
        Assert.That(finestra.cmdSave.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub SaveWritesFeelIni()
        Dim prima As String() = File.ReadAllLines(Path.Combine(feel, "feel.ini"))
        finestra.imp_test_mode.Checked = False
        finestra.imp_video_delay.Text = "750"
        finestra.cmdSave.PerformClick()
        Dim dopo As String() = File.ReadAllLines(Path.Combine(feel, "feel.ini"))
        ' Lines are compared by index, which assumes saving keeps the line count; exactly the two
        ' edited lines may differ.
        Dim cambiate = Enumerable.Range(0, prima.Length).Where(Function(i) prima(i) <> dopo(i)).Select(Function(i) dopo(i))
        Assert.That(cambiate, [Is].EqualTo({IniLine("test_mode", "0 # 1 = yes | 0 = no"), IniLine("video_delay", "750 # milliseconds")}))
        Assert.That(finestra.cmdSave.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub LeavingWithAChangeAsksAndYesSaves()
        finestra.imp_show_clock.Checked = False
        Dim elenco As String = Nothing
        ' The answer is registered before Close, because Close then waits inside frmSave's modal
        ' loop, where the timer clicks OK.
        WhenShown(Of frmSave)(Sub(domanda)
                                  elenco = domanda.lblMessage.Text
                                  domanda.cmdOk.PerformClick()
                              End Sub)
        finestra.Close()
        Assert.That(elenco, Does.Contain("FEEL.INI"))
        Assert.That(File.ReadAllText(Path.Combine(feel, "feel.ini")), Does.Contain(IniLine("show_clock", "0")))
    End Sub

    <Test>
    Public Sub DebugRunsFeelFromItsFolder()
        Assert.That(finestra.cmdDebug.Visible And finestra.cmdDebug.Enabled, [Is].True)
        finestra.cmdDebug.PerformClick()
        Dim registro As String = Path.Combine(feel, "feel.log")
        ' PumpUntil keeps the message loop running for up to 5000 ms while the log is awaited; the
        ' log must hold the folder the run started in.
        Assert.That(PumpUntil(Function() File.Exists(registro)), [Is].True)
        Assert.That(File.ReadAllText(registro).Trim(), [Is].EqualTo(feel))
    End Sub

    <Test>
    Public Sub LayoutEditorShowsTheLayoutAndResizesTheSelectedItem()
        finestra.imp_current_layout.SelectedItem = "vertical"
        finestra.Button7.PerformClick()
        Pump()
        Dim editor As frmLayoutEdit = Application.OpenForms.OfType(Of frmLayoutEdit).Single()
        Dim anteprima As frmLayoutPreview = Application.OpenForms.OfType(Of frmLayoutPreview).Single()
        Assert.That(editor.imp_path.Text, [Is].EqualTo("vertical"))
        Assert.That(anteprima.BackgroundImage.Size, [Is].EqualTo(New Size(640, 480)))

        ' Focusing an item on the preview makes it the editor's selected item, and Pump lets the
        ' focus events run.
        anteprima.item_romcount.Focus()
        Pump()
        Dim larghezza As Integer = anteprima.item_romcount.Width
        Dim lista As Integer = anteprima.item_RomList.Width
        editor.btn_size_right_plus.PerformClick()
        Assert.That(editor.imp_selecteditem.Text, [Is].EqualTo("Rom Coiunter"))
        ' Each click widens only the selected item by 1 pixel, so the rom list keeps its width.
        Assert.That(anteprima.item_romcount.Width, [Is].EqualTo(larghezza + 1))
        Assert.That(anteprima.item_RomList.Width, [Is].EqualTo(lista))
        Assert.That(editor.imp_selected_width.Text, [Is].EqualTo(CStr(larghezza + 1)))
    End Sub

End Class
