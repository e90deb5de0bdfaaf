' Loads a qualification-check response, held in responseData as a JSON array, into this form's
' text boxes and four spreadsheet grids. ValueSetting walks the array in order and copies each
' named section of each element into one ResponseValue holder, then from the holder onto the
' screen. List sections also resize their grid to the list length, and single-object sections fill
' text boxes. sprInit sets the same four grids to zero rows, which clears rows that ValueSetting
' would otherwise leave in place when a later response lacks a list. After the walk, status fields
' are read from the second array element, so a response must hold at least two elements.
Imports Newtonsoft.Json.Linq

Partial Public Class frmBohunQualify
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the fields and grids from responseData. Each array element is processed in turn with
    ''' one shared ResponseValue, so the text boxes end up with the last element's values. A section
    ''' missing from a later element keeps the earlier element's values, and those are written
    ''' to screen again.
    ''' </summary>
    Private Sub ValueSetting()
        ' JArray.Parse throws if responseData is not JSON text with an array at the top level, so
        ' an object-shaped response fails here before any control is touched.
        Dim resobj As JArray = JArray.Parse(responseData)
        ' The holder is declared before the loop, and no section read resets its fields, so
        ' whatever one element sets is still present while the next element is handled.
        Dim values As New ResponseValue
        ' Each member is cast to JObject, so every array member must be a JSON object. Elements
        ' are handled in array order, and later ones overwrite what earlier ones put on screen.
        For Each element As JObject In resobj
            ' This is the section presence test. A missing key makes the indexer return Nothing,
            ' which Convert.ToString turns into an empty string. A present object or array
            ' converts to its JSON text, which is non-empty. Every section below uses the same
            ' guard.
            values.qualificationList = Convert.ToString(element("qualificationList"))

            If values.qualificationList <> "" Then
                ' This is an upper bound, not a length. A list of 3 entries gives qlcnt = 2, so
                ' the arrays run from 0 to 2 and the grid gets 3 rows. An empty list still passes
                ' the test above, because its text is "[]". It gives -1, which produces empty
                ' arrays, zero rows and no loop passes, so the grid is emptied.
                Dim qlcnt As Integer = element("qualificationList").Count - 1
                ' Preserve keeps an earlier element's entries, but every index from 0 to qlcnt is
                ' assigned in the loop below, so nothing stale survives within the new bound. All
                ' eight arrays share one bound, so index a lines up across them.
                ReDim Preserve values.QL_index(0 To qlcnt)
                ReDim Preserve values.QL_veteransNo(0 To qlcnt)
                ReDim Preserve values.QL_targetCategory(0 To qlcnt)
                ReDim Preserve values.QL_whyNot(0 To qlcnt)
                ReDim Preserve values.QL_newGrade(0 To qlcnt)
                ReDim Preserve values.QL_rdcNM(0 To qlcnt)
                ReDim Preserve values.QL_pct(0 To qlcnt)
                ReDim Preserve values.QL_medDTL(0 To qlcnt)

                ' Setting RowCount before writing ensures that row a exists for every a in the
                ' loop. It also drops rows left over from a longer list in an earlier element.
                Me.sprQulify.Sheets(0).RowCount = qlcnt + 1
                ' Rows and array indexes share a, so grid row a always shows list entry a in JSON
                ' order.
                For a = 0 To qlcnt
                    ' Each field is looked up with SelectToken on entry a. A key absent from that
                    ' entry gives Nothing, which Convert.ToString stores as an empty string rather
                    ' than raising an error.
                    values.QL_index(a) = Convert.ToString(element("qualificationList")(a).SelectToken("index"))
                    values.QL_veteransNo(a) = Convert.ToString(element("qualificationList")(a).SelectToken("veteransNo"))
                    values.QL_targetCategory(a) = Convert.ToString(element("qualificationList")(a).SelectToken("targetCategory"))
                    values.QL_whyNot(a) = Convert.ToString(element("qualificationList")(a).SelectToken("whyNot"))
                    values.QL_newGrade(a) = Convert.ToString(element("qualificationList")(a).SelectToken("newGrade"))
                    values.QL_rdcNM(a) = Convert.ToString(element("qualificationList")(a).SelectToken("rdcNM"))
                    values.QL_pct(a) = Convert.ToString(element("qualificationList")(a).SelectToken("pct"))
                    values.QL_medDTL(a) = Convert.ToString(element("qualificationList")(a).SelectToken("medDTL"))

                    With Me.sprQulify.Sheets(0)
                        ' Columns are looked up by their Tag, so the designer's Tag values must
                        ' match these strings exactly. Because the mapping is by name, column
                        ' order in the grid does not matter.
                        .Cells(a, .Columns.Item("순번").Index).Value = values.QL_index(a)
                        .Cells(a, .Columns.Item("보훈번호").Index).Value = values.QL_veteransNo(a)
                        .Cells(a, .Columns.Item("감면대상").Index).Value = values.QL_rdcNM(a)
                        .Cells(a, .Columns.Item("대상구분").Index).Value = values.QL_targetCategory(a)
                        .Cells(a, .Columns.Item("세부등급").Index).Value = values.QL_newGrade(a)
                        .Cells(a, .Columns.Item("감면율").Index).Value = values.QL_pct(a)
                        .Cells(a, .Columns.Item("감면세부내역").Index).Value = values.QL_medDTL(a)
                        .Cells(a, .Columns.Item("감면불가사유").Index).Value = values.QL_whyNot(a)
                    End With
                Next
            End If


            ' Unlike the lists, this section is a single object. Its fields are read once per
            ' element, and no grid is resized.
            values.reductionInfo = Convert.ToString(element("reductionInfo"))
            If values.reductionInfo <> "" Then
                values.RdI_imgUrl = Convert.ToString(element("reductionInfo").SelectToken("imgUrl"))
                values.RdI_pinId = Convert.ToString(element("reductionInfo").SelectToken("pinId"))
                values.RdI_name = Convert.ToString(element("reductionInfo").SelectToken("name"))
                values.RdI_relation = Convert.ToString(element("reductionInfo").SelectToken("relation"))
                values.RdI_reductionCategory = Convert.ToString(element("reductionInfo").SelectToken("reductionCategory"))
                values.RdI_whyNot = Convert.ToString(element("reductionInfo").SelectToken("whyNot"))
                values.RdI_veteransNo = Convert.ToString(element("reductionInfo").SelectToken("veteransNo"))
                values.RdI_category = Convert.ToString(element("reductionInfo").SelectToken("category"))
                values.RdI_medDTL = Convert.ToString(element("reductionInfo").SelectToken("medDTL"))
            End If
            ' These lines run even when reductionInfo is absent. The fields then show the values
            ' from an earlier element, or stay empty on the first one.
            Me.txtRdIGubun.Text = values.RdI_reductionCategory
            Me.txtRdIName.Text = values.RdI_name
            Me.txtRdIJumin.Text = values.RdI_pinId
            Me.txtRdIBohun.Text = values.RdI_veteransNo
            ' The same RdI_name value goes into both txtRdIName and txtRdIYname, so these two
            ' boxes always show one name.
            Me.txtRdIYname.Text = values.RdI_name
            Me.txtRdIGwange.Text = values.RdI_relation
            Me.txtRdINsayu.Text = values.RdI_whyNot
            Me.txtRdIDgubun.Text = values.RdI_category
            Me.txtRdINaeyok.Text = values.RdI_medDTL

            values.meritoriousInfo = Convert.ToString(element("meritoriousInfo"))
            If values.meritoriousInfo <> "" Then
                values.MI_name = Convert.ToString(element("meritoriousInfo").SelectToken("name"))
                values.MI_pinId = Convert.ToString(element("meritoriousInfo").SelectToken("pinId"))
                values.MI_familyYNResult = Convert.ToString(element("meritoriousInfo").SelectToken("familyYNResult"))
                values.MI_regDate = Convert.ToString(element("meritoriousInfo").SelectToken("regDate"))
                values.MI_regDateRed = Convert.ToString(element("meritoriousInfo").SelectToken("regDateRed"))
            End If
            Me.txtMeritName.Text = values.MI_name
            Me.txtMeritJumin.Text = values.MI_pinId
            Me.txtMeritRegDate.Text = values.MI_regDate
            ' The red colour is set only when the flag is "Y" and is never set back in this code.
            ' Once any element turns the date red, it stays red for later elements and later
            ' calls, whatever their flag value.
            If values.MI_familyYNResult = "Y" Then
                Me.txtMeritRegDate.ForeColor = Color.Red
            End If

            values.authorizedInfo = Convert.ToString(element("authorizedInfo"))
            If values.authorizedInfo <> "" Then
                values.AI_name = Convert.ToString(element("authorizedInfo").SelectToken("name"))
                values.AI_pinId = Convert.ToString(element("authorizedInfo").SelectToken("pinId"))
                values.AI_relation = Convert.ToString(element("authorizedInfo").SelectToken("relation"))
                values.AI_regProcDate = Convert.ToString(element("authorizedInfo").SelectToken("regProcDate"))
                values.AI_treatmentStatus = Convert.ToString(element("authorizedInfo").SelectToken("treatmentStatus"))
                values.AI_branchOffice = Convert.ToString(element("authorizedInfo").SelectToken("branchOffice"))
                values.AI_regDate = Convert.ToString(element("authorizedInfo").SelectToken("regDate"))
                values.AI_addr = Convert.ToString(element("authorizedInfo").SelectToken("addr"))
                values.AI_deathDate = Convert.ToString(element("authorizedInfo").SelectToken("deathDate"))
                values.AI_tel = Convert.ToString(element("authorizedInfo").SelectToken("tel"))
                values.AI_phone = Convert.ToString(element("authorizedInfo").SelectToken("phone"))
            End If
            ' The eleven authorizedInfo fields map one to one onto eleven text boxes. The box
            ' names do not follow the JSON names, so check the pairing when moving a field.
            Me.txtSugwonName.Text = values.AI_name
            Me.txtSugwonJumin.Text = values.AI_pinId
            Me.txtSugwonGwange.Text = values.AI_relation
            Me.txtSugwonJin.Text = values.AI_treatmentStatus
            Me.txtSugwonJiChung.Text = values.AI_branchOffice
            Me.txtSugwonRegDate.Text = values.AI_regDate
            Me.txtSugwonTel.Text = values.AI_tel
            Me.txtSugwonHP.Text = values.AI_phone
            Me.txtSugwonJgs.Text = values.AI_deathDate
            Me.txtSugwonJuso.Text = values.AI_addr
            Me.txtSugwonRegPro.Text = values.AI_regProcDate

            ' Each section's JSON text is kept in the holder only for the presence test. The
            ' entries themselves are read from element again.
            values.wondInfoList = Convert.ToString(element("wondInfoList"))
            If values.wondInfoList <> "" Then
                ' wondInfoList is a separate key from woundInfoList below and fills sprSangicheo.
                ' The bound works as for qualificationList: 2 entries give wILcnt = 1 and 2 rows.
                Dim wILcnt As Integer = element("wondInfoList").Count - 1
                ReDim Preserve values.wondIL_num(0 To wILcnt)
                ReDim Preserve values.wondIL_category(0 To wILcnt)
                ReDim Preserve values.wondIL_grade(0 To wILcnt)
                ReDim Preserve values.wondIL_judgmentDate(0 To wILcnt)

                ' This grid's row count follows only the current element's wondInfoList. If a
                ' later element lacks the list, the earlier element's rows remain.
                Me.sprSangicheo.Sheets(0).RowCount = wILcnt + 1
                For a = 0 To wILcnt
                    values.wondIL_num(a) = Convert.ToString(element("wondInfoList")(a).SelectToken("num"))
                    values.wondIL_category(a) = Convert.ToString(element("wondInfoList")(a).SelectToken("category"))
                    values.wondIL_grade(a) = Convert.ToString(element("wondInfoList")(a).SelectToken("grade"))
                    values.wondIL_judgmentDate(a) = Convert.ToString(element("wondInfoList")(a).SelectToken("judgmentDate"))


                    With Me.sprSangicheo.Sheets(0)
                        .Cells(a, .Columns.Item("순번").Index).Value = values.wondIL_num(a)
                        .Cells(a, .Columns.Item("대상구분").Index).Value = values.wondIL_category(a)
                        .Cells(a, .Columns.Item("상이처등급").Index).Value = values.wondIL_grade(a)
                        .Cells(a, .Columns.Item("판정일자").Index).Value = values.wondIL_judgmentDate(a)

                    End With
                Next
            End If

            ' This is a single-object section. Only kcdCode and diseaseCase are read, and each
            ' goes to its own text box.
            values.diseaseCaseInfo = Convert.ToString(element("diseaseCaseInfo"))
            If values.diseaseCaseInfo <> "" Then
                values.DCI_kcdCode = Convert.ToString(element("diseaseCaseInfo").SelectToken("kcdCode"))
                values.DCI_diseaseCase = Convert.ToString(element("diseaseCaseInfo").SelectToken("diseaseCase"))

            End If
            Me.txtKCDcode.Text = values.DCI_kcdCode
            Me.txtKCD.Text = values.DCI_diseaseCase


            ' Seven fields per entry are copied into the holder. Six of them are written to
            ' sprSinGum columns by tag name.
            values.woundInfoList = Convert.ToString(element("woundInfoList"))
            If values.woundInfoList <> "" Then
                Dim woundILcnt As Integer = element("woundInfoList").Count - 1
                ReDim Preserve values.WIL_category(0 To woundILcnt)
                ReDim Preserve values.WIL_militaryType(0 To woundILcnt)
                ReDim Preserve values.WIL_wondName(0 To woundILcnt)
                ReDim Preserve values.WIL_grade(0 To woundILcnt)
                ReDim Preserve values.WIL_result(0 To woundILcnt)
                ReDim Preserve values.WIL_date(0 To woundILcnt)
                ReDim Preserve values.WIL_reception(0 To woundILcnt)

                ' As with the other grids, the row count comes from this element's list. Rows from
                ' an earlier element stay if a later one has no woundInfoList.
                Me.sprSinGum.Sheets(0).RowCount = woundILcnt + 1
                For a = 0 To woundILcnt
                    values.WIL_category(a) = Convert.ToString(element("woundInfoList")(a).SelectToken("category"))
                    values.WIL_militaryType(a) = Convert.ToString(element("woundInfoList")(a).SelectToken("militaryType"))
                    values.WIL_wondName(a) = Convert.ToString(element("woundInfoList")(a).SelectToken("wondName"))
                    values.WIL_grade(a) = Convert.ToString(element("woundInfoList")(a).SelectToken("grade"))
                    values.WIL_result(a) = Convert.ToString(element("woundInfoList")(a).SelectToken("result"))
                    values.WIL_date(a) = Convert.ToString(element("woundInfoList")(a).SelectToken("date"))
                    values.WIL_reception(a) = Convert.ToString(element("woundInfoList")(a).SelectToken("reception"))

                    With Me.sprSinGum.Sheets(0)
                        .Cells(a, .Columns.Item("구분").Index).Value = values.WIL_category(a)
                        .Cells(a, .Columns.Item("군별").Index).Value = values.WIL_militaryType(a)
                        .Cells(a, .Columns.Item("인정상이처명").Index).Value = values.WIL_wondName(a)
                        .Cells(a, .Columns.Item("등급").Index).Value = values.WIL_grade(a)
                        .Cells(a, .Columns.Item("처리결과").Index).Value = values.WIL_result(a)
                        .Cells(a, .Columns.Item("처리일자").Index).Value = values.WIL_date(a)
                    End With
                Next
            End If

            ' woundETCList has nine fields per entry. Seven go to sprDeungWe columns, and etcMsg
            ' goes to a single label instead of the grid.
            values.woundETCList = Convert.ToString(element("woundETCList"))
            If values.woundETCList <> "" Then
                Dim woundETCcnt As Integer = element("woundETCList").Count - 1
                ReDim Preserve values.WEL_branchOffice(0 To woundETCcnt)
                ReDim Preserve values.WEL_militaryType(0 To woundETCcnt)
                ReDim Preserve values.WEL_wondName(0 To woundETCcnt)
                ReDim Preserve values.WEL_mdclCheckDate(0 To woundETCcnt)
                ReDim Preserve values.WEL_mdclCheckName(0 To woundETCcnt)
                ReDim Preserve values.WEL_result(0 To woundETCcnt)
                ReDim Preserve values.WEL_date(0 To woundETCcnt)
                ReDim Preserve values.WEL_reception(0 To woundETCcnt)
                ReDim Preserve values.WEL_etcMsg(0 To woundETCcnt)

                ' Rows are sized as for the other lists. With 4 entries, woundETCcnt is 3 and the
                ' grid gets 4 rows.
                Me.sprDeungWe.Sheets(0).RowCount = woundETCcnt + 1
                For a = 0 To woundETCcnt
                    values.WEL_branchOffice(a) = Convert.ToString(element("woundETCList")(a).SelectToken("branchOffice"))
                    values.WEL_militaryType(a) = Convert.ToString(element("woundETCList")(a).SelectToken("militaryType"))
                    values.WEL_wondName(a) = Convert.ToString(element("woundETCList")(a).SelectToken("wondName"))
                    values.WEL_mdclCheckDate(a) = Convert.ToString(element("woundETCList")(a).SelectToken("mdclCheckDate"))
                    values.WEL_mdclCheckName(a) = Convert.ToString(element("woundETCList")(a).SelectToken("mdclCheckName"))
                    values.WEL_result(a) = Convert.ToString(element("woundETCList")(a).SelectToken("result"))
                    values.WEL_date(a) = Convert.ToString(element("woundETCList")(a).SelectToken("date"))
                    values.WEL_reception(a) = Convert.ToString(element("woundETCList")(a).SelectToken("reception"))
                    values.WEL_etcMsg(a) = Convert.ToString(element("woundETCList")(a).SelectToken("etcMsg"))

                    With Me.sprDeungWe.Sheets(0)
                        .Cells(a, .Columns.Item("지청").Index).Value = values.WEL_branchOffice(a)
                        .Cells(a, .Columns.Item("군별").Index).Value = values.WEL_militaryType(a)
                        .Cells(a, .Columns.Item("인정상이처명").Index).Value = values.WEL_wondName(a)
                        .Cells(a, .Columns.Item("신검일자").Index).Value = values.WEL_mdclCheckDate(a)
                        .Cells(a, .Columns.Item("신검과명").Index).Value = values.WEL_mdclCheckName(a)
                        .Cells(a, .Columns.Item("처리결과").Index).Value = values.WEL_result(a)
                        .Cells(a, .Columns.Item("처리일자").Index).Value = values.WEL_date(a)

                    End With
                    ' The label is overwritten on every pass, so after the loop it shows only the
                    ' last entry's etcMsg. With 3 entries, that is the text of entry index 2. An
                    ' empty list leaves the label as it was.
                    Me.lblwoundETCmsg.Text = values.WEL_etcMsg(a)

                Next
            End If


            ' warInfo and dischargeInfo carry the same two field names but are read from separate
            ' sections into separate box pairs. A value present in one does not fill the other.
            values.warInfo = Convert.ToString(element("warInfo"))
            If values.warInfo <> "" Then
                values.WI_veteransNo = Convert.ToString(element("warInfo").SelectToken("veteransNo"))
                values.WI_reductionRate = Convert.ToString(element("warInfo").SelectToken("reductionRate"))
            End If
            Me.txtCjBohunNum.Text = values.WI_veteransNo
            Me.txtCjGamMyunR.Text = values.WI_reductionRate

            values.dischargeInfo = Convert.ToString(element("dischargeInfo"))
            If values.dischargeInfo <> "" Then
                values.DI_veteransNo = Convert.ToString(element("dischargeInfo").SelectToken("veteransNo"))
                values.DI_reductionRate = Convert.ToString(element("dischargeInfo").SelectToken("reductionRate"))
            End If
            Me.txtGdBohunNum.Text = values.DI_veteransNo
            Me.txtGdGamMyunR.Text = values.DI_reductionRate

        Next

        '//성공여부
        Dim result As String
        ' Index 1 is the second array element, which the loop above also handled as an ordinary
        ' element. With fewer than two elements, this indexing throws before any status field is
        ' read.
        Dim pFAMILY_LNO As String = resobj(1).SelectToken("P_FAMILY_LNO")
        Dim pVETERANS_NO As String = resobj(1).SelectToken("P_VETERANS_NO")
        Dim pHOSP_CD As String = resobj(1).SelectToken("P_HOSP_CD")
        Dim pPT_NAME As String = resobj(1).SelectToken("P_PT_NAME")
        Dim pCALL_IP As String = resobj(1).SelectToken("P_CALL_IP")
        Dim pUSER_ID As String = resobj(1).SelectToken("P_USER_ID")
        Dim pORG_MRK As String = resobj(1).SelectToken("P_ORG_MRK")
        Dim pLOG_HOW As String = resobj(1).SelectToken("P_LOG_HOW")
        ' The success flag is read from the same element as the P_ fields. SelectToken returns
        ' Nothing for an absent key rather than throwing.
        result = resobj(1).SelectToken("success")
        Dim pOUTERRCD As String = resobj(1).SelectToken("P_OUTERRCD")
        Dim pOUTERRMSG As String = resobj(1).SelectToken("P_OUTERRMSG")

    End Sub

    ''' <summary>
    ''' ValueSetting resizes a grid only when its list is present in an element. Clearing here is
    ''' what stops rows from an earlier response from staying beside a new one. Text boxes, the
    ''' label and the date colour are not touched.
    ''' </summary>
    Private Sub sprInit()
        Me.sprQulify.Sheets(0).RowCount = 0
        Me.sprSangicheo.Sheets(0).RowCount = 0
        Me.sprSinGum.Sheets(0).RowCount = 0
        Me.sprDeungWe.Sheets(0).RowCount = 0


    End Sub
End Class
