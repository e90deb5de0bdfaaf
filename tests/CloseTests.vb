Imports Newtonsoft.Json.Linq
Imports velmeRio.Example
Imports Xunit

Public Class CloseTests

    ''' <summary>
    ''' Running the sample reply through Confirm selects the item for the first qualification row in
    ''' cmbGongsang and leaves cmbBohun unselected. BohunNum holds "11-123456", and the dialog is no
    ''' longer visible once ShowDialog has returned.
    ''' </summary>
    <Fact>
    Public Sub Confirm_selects_the_code_4_item_and_returns_the_number()
        Dim caller As New CallerForm
        ' The extra item at index 0 moves every item the caller form already lists down by one
        ' position.
        caller.cmbGongsang.Items.Insert(0, "[B] 보훈대상자")
        Dim dlg = ShowDialog(SampleReply(), caller, Sub(d) d.btnConfirm.PerformClick())

        Assert.Equal("[4] 국가유공자 1급", caller.cmbGongsang.SelectedItem)
        Assert.Null(caller.cmbBohun.SelectedItem)
        Assert.Equal("11-123456", dlg.BohunNum)
        Assert.False(dlg.Visible)
    End Sub

    ''' <summary>
    ''' Each row rewrites rdcNM and pct of the first qualificationList entry and may empty
    ''' wondInfoList, then names the item each combo box must show, where Nothing means no
    ''' selection. For example, "감면" with "90%" leaves cmbGongsang unselected and picks "[9] 감면 90%"
    ''' in cmbBohun. BohunNum is "11-123456" in every row.
    ''' </summary>
    <Theory>
    <InlineData("국비", "하단참조", True, "[4] 국가유공자 1급", "[S] 보훈보상대상자")>
    <InlineData("국비", "하단참조", False, "[4] 국가유공자 1급", Nothing)>
    <InlineData("국비", "해당없음", True, "[7] 지방유공자", "[S] 보훈보상대상자")>
    <InlineData("감면", "90%", True, Nothing, "[9] 감면 90%")>
    <InlineData("감면", "60%", True, Nothing, "[1] 감면 60%")>
    <InlineData("감면", "해당없음", True, Nothing, "[0] 감면없음")>
    <InlineData("일반", "100%", True, Nothing, Nothing)>
    Public Sub Confirm_maps_row_0_onto_the_combo_boxes(category As String, rate As String, woundRows As Boolean,
                                                      gongsang As String, bohun As String)
        Dim reply = SampleReply()
        reply(0)("qualificationList")(0)("rdcNM") = category
        reply(0)("qualificationList")(0)("pct") = rate
        ' Compared with the first row, an empty wondInfoList still gives "[4] 국가유공자 1급" but leaves
        ' cmbBohun unselected.
        If Not woundRows Then reply(0)("wondInfoList") = New JArray()
        Dim caller As New CallerForm
        caller.cmbGongsang.Items.Insert(0, "[B] 보훈대상자")

        Dim dlg = ShowDialog(reply, caller, Sub(d) d.btnConfirm.PerformClick())

        Assert.Equal(gongsang, caller.cmbGongsang.SelectedItem)
        Assert.Equal(bohun, caller.cmbBohun.SelectedItem)
        Assert.Equal("11-123456", dlg.BohunNum)
    End Sub

    <Fact>
    Public Sub Exit_cancels_and_leaves_BohunNum_as_it_was()
        Dim caller As New CallerForm
        Dim dlg = ShowDialog(SampleReply(), caller, Sub(d) d.btnExit.PerformClick())

        Assert.True(dlg.CancelBool)
        Assert.True(dlg.IsDisposed)
        Assert.Null(dlg.BohunNum)
        Assert.Null(caller.cmbGongsang.SelectedItem)
    End Sub

    ''' <summary>
    ''' Closing the form directly, not through a button, does not count as a cancel: BohunNum is
    ''' filled as after Confirm, yet neither combo box gets a selection.
    ''' </summary>
    <Fact>
    Public Sub Close_box_returns_the_number_and_leaves_the_combo_boxes()
        Dim caller As New CallerForm
        Dim dlg = ShowDialog(SampleReply(), caller, Sub(d) d.Close())

        Assert.False(dlg.CancelBool)
        Assert.Equal("11-123456", dlg.BohunNum)
        Assert.Null(caller.cmbGongsang.SelectedItem)
        Assert.Null(caller.cmbBohun.SelectedItem)
    End Sub

End Class
