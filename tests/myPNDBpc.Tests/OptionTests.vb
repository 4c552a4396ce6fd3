Imports myPNDBpc

' The settings window as the main window opens it, and the 起動 tab's window settings applied at the main window's start.
Public Class OptionTests

    ''' <summary>
    ''' WindowMode is set before the main window opens, so the settings window should show it
    ''' checked. rbtOpenAuto should be checked because OpenGrid sets OpenAuto to True. The test
    ''' changes values on four tabs and saves them. It then checks them in three places: the main
    ''' window's column header, row 1 of tblOption, and My.Settings.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesRow1AndTheStartTabAndTheMainWindowAppliesThem()
        Dim file As String = NewDataFile()
        myPNDBpc.My.Settings.WindowMode = True
        Dim tooLong As New List(Of String)
        Using grid As frmGrid = OpenGrid(file)
            InOptions(grid, Sub(f)
                                ' The expected starting texts come from the new data file built
                                ' from the SQL script, not from anything this test sets.
                                Assert.Equal({"日時1", "最初"}, {f.tbxDateTime1Name.Text, f.DateTimeViewPositionComboBox.Text})
                                Assert.True(f.chkWindowMode.Checked)
                                Assert.True(f.rbtOpenAuto.Checked)
                                ' Each tab is selected before its controls are changed, the same
                                ' way a user would reach them.
                                f.TabControl1.SelectedTab = f.TabPage2
                                f.tbxTitle1Name.Text = "名前"
                                f.TabControl1.SelectedTab = f.TabPage3
                                f.nudTabWidth.Value = 8
                                f.TabControl1.SelectedTab = f.TabPage6
                                f.chkWindowMode.Checked = False
                                f.cmbStartWindowManualPosition.Text = "中央"
                                f.nudStartWindowManualHeight.Value = 300
                                f.tsbSave.PerformClick()
                                f.tsbClose.PerformClick()
                                ' The boxes that take more text than their columns hold.
                                For Each b As Binding In f.TblOptionBindingSource.CurrencyManager.Bindings
                                    Dim box As Object = b.Control
                                    ' AndAlso binds tighter than OrElse, so this matches every
                                    ' TextBox but only combo boxes the user can type into. Because
                                    ' box is Object, MaxLength and DropDownStyle are late bound.
                                    If TypeOf box Is TextBox OrElse TypeOf box Is ComboBox AndAlso box.DropDownStyle = ComboBoxStyle.DropDown Then
                                        ' A box is listed when its MaxLength is below 1 or above
                                        ' the bound column's MaxLength. For example, a TextBox
                                        ' left at its default of 32767 and bound to a 50-character
                                        ' column is listed.
                                        If box.MaxLength < 1 OrElse box.MaxLength > f.MyPNDBDataSet.tblOption.Columns(b.BindingMemberInfo.BindingField).MaxLength Then tooLong.Add(b.BindingMemberInfo.BindingField)
                                    End If
                                Next
                            End Sub)
            ' This is read after the dialog has closed, so the saved name must already have
            ' reached the main window's column header.
            Assert.Equal("名前", grid.DataGridView1.Columns("Title1").HeaderText)
        End Using
        Assert.Empty(tooLong)
        Assert.Equal("名前", Exec(file, "SELECT Title1Name FROM tblOption WHERE OptionID = 1"))
        ' The 8 set in nudTabWidth is expected in row 1's NoteNameViewText1.
        Assert.Equal("8", Exec(file, "SELECT NoteNameViewText1 FROM tblOption WHERE OptionID = 1"))
        ' The 起動 tab's values go to My.Settings, not to the data file.
        Assert.False(myPNDBpc.My.Settings.WindowMode)
        Assert.Equal("中央", myPNDBpc.My.Settings.StartWindowManualPosition)
        Assert.Equal(300, myPNDBpc.My.Settings.StartWindowManualHeight)
        ' My.Settings is shared by every test, so this restores an empty position and a height of
        ' 0 for the tests that follow.
        myPNDBpc.My.Settings.StartWindowManualPosition = ""
        myPNDBpc.My.Settings.StartWindowManualHeight = 0
    End Sub

    <Fact>
    Public Sub ReturnDropsEditsNotSaved()
        ' Closing without tsbSave must leave both the header and the stored DateTime1Name at their
        ' defaults.
        Dim file As String = NewDataFile()
        Using grid As frmGrid = OpenGrid(file)
            InOptions(grid, Sub(f)
                                f.tbxDateTime1Name.Text = "開始"
                                f.tsbClose.PerformClick()
                            End Sub)
            Assert.Equal("日時1", grid.DataGridView1.Columns("DateTime1").HeaderText)
        End Using
        Assert.Equal("日時1", Exec(file, "SELECT DateTime1Name FROM tblOption WHERE OptionID = 1"))
    End Sub

    <Fact>
    Public Sub GetTakesTheMainWindowsColumnWidthsAndZeroForAHiddenOne()
        Dim file As String = NewDataFile()
        ' A width of 0 stored before opening hides Title2 in the main window, and the width
        ' buttons must read that back as 0.
        Exec(file, "UPDATE tblOption SET Title2WitdhPC = 0")
        Using grid As frmGrid = OpenGrid(file)
            grid.DataGridView1.Columns("Title3").Width = 123
            grid.DataGridView1.Columns("DateTime2").Width = 140
            InOptions(grid, Sub(f)
                                ' The two buttons copy the main window's current column widths
                                ' into the width boxes. Title1 keeps its unchanged width of 100.
                                f.btnDateWidth.PerformClick()
                                f.TabControl1.SelectedTab = f.TabPage2
                                f.btnTextWidth.PerformClick()
                                ' NumericUpDown.Value is Decimal, hence the D literals.
                                Assert.Equal({140D, 100D, 0D, 123D}, {f.DateTime2WitdhNumericUpDown.Value, f.nudTitle1Witdh.Value, f.nudTitle2Witdh.Value, f.nudTitle3Witdh.Value})
                                f.tsbSave.PerformClick()
                                f.tsbClose.PerformClick()
                            End Sub)
        End Using
        ' These queries have no WHERE, so ExecuteScalar returns the first row's value. The three
        ' results are joined into one string so they are compared at once.
        Assert.Equal("140 0 123", String.Join(" ", Exec(file, "SELECT DateTime2WitdhPC FROM tblOption"), Exec(file, "SELECT Title2WitdhPC FROM tblOption"), Exec(file, "SELECT Title3WitdhPC FROM tblOption")))
    End Sub

    <Fact>
    Public Sub EditCommandsWorkOnTheFocusedTextBox()
        Dim file As String = NewDataFile()
        Using grid As frmGrid = OpenGrid(file)
            InOptions(grid, Sub(f)
                                f.TabControl1.SelectedTab = f.TabPage2
                                f.tbxTitle1Name.Focus()
                                f.tsmSelectAll.PerformClick()
                                Assert.Equal("文字1", f.tbxTitle1Name.SelectedText)
                                ' tsbCopy is a split button, so PerformButtonClick runs its button
                                ' part rather than its drop-down.
                                f.tsbCopy.PerformButtonClick()
                                f.tbxTitle2Name.Focus()
                                f.tsmSelectAll.PerformClick()
                                ' Cut replaces the copied 文字1 on the clipboard with 文字2 and
                                ' empties the box. Undo then brings 文字2 back.
                                f.tsmCut.PerformClick()
                                Assert.Equal("", f.tbxTitle2Name.Text)
                                f.tsmUndo.PerformClick()
                                Assert.Equal("文字2", f.tbxTitle2Name.Text)
                                f.tsmSelectAll.PerformClick()
                                ' Pasting 文字2 over its own selected text leaves the box unchanged.
                                ' If cut had not replaced the clipboard, this paste would give
                                ' 文字1.
                                f.tsmPaste.PerformClick()
                                Assert.Equal("文字2", f.tbxTitle2Name.Text)
                                f.tbxTitle3Name.Focus()
                                f.tsmSelectAll.PerformClick()
                                f.tsmPaste.PerformClick()
                                Assert.Equal("文字2", f.tbxTitle3Name.Text)
                                f.tsbClose.PerformClick()
                            End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub OpenModeButtonsSetWhatTheStartReads()
        Dim file As String = NewDataFile()
        Using grid As frmGrid = OpenGrid(file)
            InOptions(grid, Sub(f)
                                f.TabControl1.SelectedTab = f.TabPage6
                                ' Clicking the radio button writes OpenAuto at once, before any
                                ' save, and the value stays False after the dialog closes.
                                f.rbtOpenSelect.PerformClick()
                                Assert.False(myPNDBpc.My.Settings.OpenAuto)
                                f.tsbClose.PerformClick()
                            End Sub)
        End Using
        Assert.False(myPNDBpc.My.Settings.OpenAuto)
        Using grid As frmGrid = OpenGrid(file)
            ' This is set after OpenGrid, which sets OpenAuto to True, so the settings window
            ' reads False and shows rbtOpenSelect checked.
            myPNDBpc.My.Settings.OpenAuto = False
            InOptions(grid, Sub(f)
                                Assert.True(f.rbtOpenSelect.Checked)
                                f.TabControl1.SelectedTab = f.TabPage6
                                f.rbtOpenAuto.PerformClick()
                                f.tsbClose.PerformClick()
                            End Sub)
        End Using
        Assert.True(myPNDBpc.My.Settings.OpenAuto)
    End Sub

    <Fact>
    Public Sub StartPlacesTheWindowAtEachOfTheNinePositions()
        Dim file As String = NewDataFile()
        ' Window mode and auto width are turned off so that the manual position and the height of
        ' 300 are applied on each pass.
        myPNDBpc.My.Settings.WindowMode = False
        myPNDBpc.My.Settings.WindowAutoWidth = False
        myPNDBpc.My.Settings.StartWindowManualHeight = 300
        For Each position As String In {"右上", "右中央", "右下", "中央上", "中央", "中央下", "左上", "左中央", "左下"}
            myPNDBpc.My.Settings.StartWindowManualPosition = position
            Using grid As frmGrid = OpenGrid(file)
                Dim area As Rectangle = Screen.FromControl(grid).WorkingArea
                ' The first character chooses the horizontal edge, 右 or 左, and anything else means
                ' centred. For 中央上, x is the gap between the window's centre and the working
                ' area's centre, while y compares the top edges.
                Dim x As Integer = If(position.StartsWith("右"), grid.Right - area.Right, If(position.StartsWith("左"), grid.Left - area.Left, grid.Left + grid.Width \ 2 - (area.Left + area.Width \ 2)))
                Dim y As Integer = If(position.EndsWith("下"), grid.Bottom - area.Bottom, If(position.EndsWith("上"), grid.Top - area.Top, grid.Top + grid.Height \ 2 - (area.Top + area.Height \ 2)))
                ' One pixel either way allows for the integer halving of odd widths and heights.
                Assert.InRange(x, -1, 1)
                Assert.InRange(y, -1, 1)
                Assert.Equal(300, grid.Height)
            End Using
        Next
        myPNDBpc.My.Settings.StartWindowManualPosition = ""
        myPNDBpc.My.Settings.StartWindowManualHeight = 0
    End Sub

    <Fact>
    Public Sub HeightZeroKeepsTheDesignedHeightAndAutoWidthFitsTheVisibleColumns()
        Dim file As String = NewDataFile()
        myPNDBpc.My.Settings.WindowMode = False
        myPNDBpc.My.Settings.StartWindowManualHeight = 0
        myPNDBpc.My.Settings.WindowAutoWidth = True
        Dim widths As New List(Of Integer)
        For Each title2Width As Integer In {100, 0}
            Exec(file, "UPDATE tblOption SET Title2WitdhPC = @p0", title2Width)
            ' designed is a frmGrid that is never shown, so its Height is the designer's height
            ' before any start settings apply.
            Using designed As New frmGrid, grid As frmGrid = OpenGrid(file)
                Assert.Equal(designed.Height, grid.Height)
                Dim columns As Integer = (From c As DataGridViewColumn In grid.DataGridView1.Columns Where c.Visible Select c.Width).Sum()
                ' With auto width, the grid is wider than its row headers plus its visible columns
                ' by between 0 and 30 pixels.
                Assert.InRange(grid.DataGridView1.Width - grid.DataGridView1.RowHeadersWidth - columns, 0, 30)
                widths.Add(grid.Width)
            End Using
        Next
        ' Title2 is visible at a width of 100 and hidden at 0, so the window should shrink by
        ' exactly that column's 100 pixels.
        Assert.Equal(100, widths(0) - widths(1))
        myPNDBpc.My.Settings.WindowAutoWidth = False
    End Sub

    <Fact>
    Public Sub WindowOpensWithTheBoundsItHadWhenItLastClosed()
        Dim file As String = NewDataFile()
        myPNDBpc.My.Settings.WindowMode = True
        myPNDBpc.My.Settings.WindowBounds = New Rectangle(50, 60, 500, 400)
        ' The window is closed explicitly rather than through Using, because its bounds at closing
        ' must be written back to WindowBounds.
        Dim grid As frmGrid = OpenGrid(file)
        Assert.Equal(New Rectangle(50, 60, 500, 400), grid.Bounds)
        grid.Bounds = New Rectangle(70, 80, 520, 410)
        grid.Close()
        Assert.Equal(New Rectangle(70, 80, 520, 410), myPNDBpc.My.Settings.WindowBounds)
        ' Leaves WindowMode off for the tests that follow.
        myPNDBpc.My.Settings.WindowMode = False
    End Sub

End Class
