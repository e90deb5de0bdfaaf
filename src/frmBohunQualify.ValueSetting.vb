Imports Newtonsoft.Json.Linq

Partial Public Class frmBohunQualify
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the fields and grids from responseData. Each array element is processed in turn with
    ''' one shared ResponseValue, so the text boxes end up with the last element's values. A section
    ''' missing from a later element keeps the earlier element's values in v1, and those are written
    ''' to screen again.
    ''' </summary>
    Private Sub ValueSetting()
        Dim resobj As JArray = JArray.Parse(responseData)
        Dim v1 As New ResponseValue
        ' Every element must be a JSON object, or the cast in the loop fails.
        For Each i As JObject In resobj
            ' A missing key gives an empty string here. The block is then skipped and the grid
            ' keeps whatever rows it already had.
            v1.qualificationList = Convert.ToString(i("qualificationList"))

            If v1.qualificationList <> "" Then
                ' An empty list gives -1: the arrays become empty, RowCount is set to 0 and the
                ' loop body never runs. A list of 3 items gives 2, so the arrays hold 3 items.
                Dim qlcnt As Integer = i("qualificationList").Count - 1
                ' The arrays are sized to exactly this list. Every index from 0 to qlcnt is
                ' rewritten below, so no value from an earlier element survives at a shown index.
                ReDim Preserve v1.QL_index(0 To qlcnt)
                ReDim Preserve v1.QL_veteransNo(0 To qlcnt)
                ReDim Preserve v1.QL_targetCategory(0 To qlcnt)
                ReDim Preserve v1.QL_whyNot(0 To qlcnt)
                ReDim Preserve v1.QL_newGrade(0 To qlcnt)
                ReDim Preserve v1.QL_rdcNM(0 To qlcnt)
                ReDim Preserve v1.QL_pct(0 To qlcnt)
                ReDim Preserve v1.QL_medDTL(0 To qlcnt)

                ' Rows are sized before the cells are written, so Cells(a, ...) stays in range.
                ' This also drops extra rows left by an earlier, longer list.
                Me.sprQulify.Sheets(0).RowCount = qlcnt + 1
                For a = 0 To qlcnt
                    v1.QL_index(a) = Convert.ToString(i("qualificationList")(a).SelectToken("index"))
                    v1.QL_veteransNo(a) = Convert.ToString(i("qualificationList")(a).SelectToken("veteransNo"))
                    v1.QL_targetCategory(a) = Convert.ToString(i("qualificationList")(a).SelectToken("targetCategory"))
                    v1.QL_whyNot(a) = Convert.ToString(i("qualificationList")(a).SelectToken("whyNot"))
                    v1.QL_newGrade(a) = Convert.ToString(i("qualificationList")(a).SelectToken("newGrade"))
                    v1.QL_rdcNM(a) = Convert.ToString(i("qualificationList")(a).SelectToken("rdcNM"))
                    v1.QL_pct(a) = Convert.ToString(i("qualificationList")(a).SelectToken("pct"))
                    v1.QL_medDTL(a) = Convert.ToString(i("qualificationList")(a).SelectToken("medDTL"))

                    With Me.sprQulify.Sheets(0)
                        ' Columns are looked up by their Tag, so the designer's Tag values must
                        ' match these strings exactly. Because the mapping is by name, column
                        ' order in the grid does not matter.
                        .Cells(a, .Columns.Item("순번").Index).Value = v1.QL_index(a)
                        .Cells(a, .Columns.Item("보훈번호").Index).Value = v1.QL_veteransNo(a)
                        .Cells(a, .Columns.Item("감면대상").Index).Value = v1.QL_rdcNM(a)
                        .Cells(a, .Columns.Item("대상구분").Index).Value = v1.QL_targetCategory(a)
                        .Cells(a, .Columns.Item("세부등급").Index).Value = v1.QL_newGrade(a)
                        .Cells(a, .Columns.Item("감면율").Index).Value = v1.QL_pct(a)
                        .Cells(a, .Columns.Item("감면세부내역").Index).Value = v1.QL_medDTL(a)
                        .Cells(a, .Columns.Item("감면불가사유").Index).Value = v1.QL_whyNot(a)
                    End With
                Next
            End If


            v1.reductionInfo = Convert.ToString(i("reductionInfo"))
            If v1.reductionInfo <> "" Then
                v1.RdI_imgUrl = Convert.ToString(i("reductionInfo").SelectToken("imgUrl"))
                v1.RdI_pinId = Convert.ToString(i("reductionInfo").SelectToken("pinId"))
                v1.RdI_name = Convert.ToString(i("reductionInfo").SelectToken("name"))
                v1.RdI_relation = Convert.ToString(i("reductionInfo").SelectToken("relation"))
                v1.RdI_reductionCategory = Convert.ToString(i("reductionInfo").SelectToken("reductionCategory"))
                v1.RdI_whyNot = Convert.ToString(i("reductionInfo").SelectToken("whyNot"))
                v1.RdI_veteransNo = Convert.ToString(i("reductionInfo").SelectToken("veteransNo"))
                v1.RdI_category = Convert.ToString(i("reductionInfo").SelectToken("category"))
                v1.RdI_medDTL = Convert.ToString(i("reductionInfo").SelectToken("medDTL"))
            End If
            ' These lines run even when reductionInfo is absent. The fields then show v1's values
            ' from an earlier element, or stay empty on the first one.
            Me.txtRdIGubun.Text = v1.RdI_reductionCategory
            Me.txtRdIName.Text = v1.RdI_name
            Me.txtRdIJumin.Text = v1.RdI_pinId
            Me.txtRdIBohun.Text = v1.RdI_veteransNo
            Me.txtRdIYname.Text = v1.RdI_name
            Me.txtRdIGwange.Text = v1.RdI_relation
            Me.txtRdINsayu.Text = v1.RdI_whyNot
            Me.txtRdIDgubun.Text = v1.RdI_category
            Me.txtRdINaeyok.Text = v1.RdI_medDTL

            v1.meritoriousInfo = Convert.ToString(i("meritoriousInfo"))
            If v1.meritoriousInfo <> "" Then
                v1.MI_name = Convert.ToString(i("meritoriousInfo").SelectToken("name"))
                v1.MI_pinId = Convert.ToString(i("meritoriousInfo").SelectToken("pinId"))
                v1.MI_familyYNResult = Convert.ToString(i("meritoriousInfo").SelectToken("familyYNResult"))
                v1.MI_regDate = Convert.ToString(i("meritoriousInfo").SelectToken("regDate"))
                v1.MI_regDateRed = Convert.ToString(i("meritoriousInfo").SelectToken("regDateRed"))
            End If
            Me.txtMeritName.Text = v1.MI_name
            Me.txtMeritJumin.Text = v1.MI_pinId
            Me.txtMeritRegDate.Text = v1.MI_regDate
            ' This only ever sets the colour to red. Nothing here sets it back, so a later element
            ' with another value leaves the date red.
            If v1.MI_familyYNResult = "Y" Then
                Me.txtMeritRegDate.ForeColor = Color.Red
            End If

            v1.authorizedInfo = Convert.ToString(i("authorizedInfo"))
            If v1.authorizedInfo <> "" Then
                v1.AI_name = Convert.ToString(i("authorizedInfo").SelectToken("name"))
                v1.AI_pinId = Convert.ToString(i("authorizedInfo").SelectToken("pinId"))
                v1.AI_relation = Convert.ToString(i("authorizedInfo").SelectToken("relation"))
                v1.AI_regProcDate = Convert.ToString(i("authorizedInfo").SelectToken("regProcDate"))
                v1.AI_treatmentStatus = Convert.ToString(i("authorizedInfo").SelectToken("treatmentStatus"))
                v1.AI_branchOffice = Convert.ToString(i("authorizedInfo").SelectToken("branchOffice"))
                v1.AI_regDate = Convert.ToString(i("authorizedInfo").SelectToken("regDate"))
                v1.AI_addr = Convert.ToString(i("authorizedInfo").SelectToken("addr"))
                v1.AI_deathDate = Convert.ToString(i("authorizedInfo").SelectToken("deathDate"))
                v1.AI_tel = Convert.ToString(i("authorizedInfo").SelectToken("tel"))
                v1.AI_phone = Convert.ToString(i("authorizedInfo").SelectToken("phone"))
            End If
            ' These lines also run outside the If, with the same carry-over from earlier elements
            ' as the reduction fields.
            Me.txtSugwonName.Text = v1.AI_name
            Me.txtSugwonJumin.Text = v1.AI_pinId
            Me.txtSugwonGwange.Text = v1.AI_relation
            Me.txtSugwonJin.Text = v1.AI_treatmentStatus
            Me.txtSugwonJiChung.Text = v1.AI_branchOffice
            Me.txtSugwonRegDate.Text = v1.AI_regDate
            Me.txtSugwonTel.Text = v1.AI_tel
            Me.txtSugwonHP.Text = v1.AI_phone
            Me.txtSugwonJgs.Text = v1.AI_deathDate
            Me.txtSugwonJuso.Text = v1.AI_addr
            Me.txtSugwonRegPro.Text = v1.AI_regProcDate

            ' "wondInfoList" (filling sprSangicheo) and "woundInfoList" (filling sprSinGum) are
            ' separate keys that differ by one letter. Both spellings must match the reply
            ' exactly.
            v1.wondInfoList = Convert.ToString(i("wondInfoList"))
            If v1.wondInfoList <> "" Then
                Dim wILcnt As Integer = i("wondInfoList").Count - 1
                ReDim Preserve v1.wondIL_num(0 To wILcnt)
                ReDim Preserve v1.wondIL_category(0 To wILcnt)
                ReDim Preserve v1.wondIL_grade(0 To wILcnt)
                ReDim Preserve v1.wondIL_judgmentDate(0 To wILcnt)

                ' This has the same sizing rule as the qualification grid: an empty list leaves
                ' zero rows.
                Me.sprSangicheo.Sheets(0).RowCount = wILcnt + 1
                For a = 0 To wILcnt
                    v1.wondIL_num(a) = Convert.ToString(i("wondInfoList")(a).SelectToken("num"))
                    v1.wondIL_category(a) = Convert.ToString(i("wondInfoList")(a).SelectToken("category"))
                    v1.wondIL_grade(a) = Convert.ToString(i("wondInfoList")(a).SelectToken("grade"))
                    v1.wondIL_judgmentDate(a) = Convert.ToString(i("wondInfoList")(a).SelectToken("judgmentDate"))


                    With Me.sprSangicheo.Sheets(0)
                        .Cells(a, .Columns.Item("순번").Index).Value = v1.wondIL_num(a)
                        .Cells(a, .Columns.Item("대상구분").Index).Value = v1.wondIL_category(a)
                        .Cells(a, .Columns.Item("상이처등급").Index).Value = v1.wondIL_grade(a)
                        .Cells(a, .Columns.Item("판정일자").Index).Value = v1.wondIL_judgmentDate(a)

                    End With
                Next
            End If

            v1.diseaseCaseInfo = Convert.ToString(i("diseaseCaseInfo"))
            If v1.diseaseCaseInfo <> "" Then
                v1.DCI_kcdCode = Convert.ToString(i("diseaseCaseInfo").SelectToken("kcdCode"))
                v1.DCI_diseaseCase = Convert.ToString(i("diseaseCaseInfo").SelectToken("diseaseCase"))

            End If
            Me.txtKCDcode.Text = v1.DCI_kcdCode
            Me.txtKCD.Text = v1.DCI_diseaseCase


            ' This is a different key from "wondInfoList" above, and it fills a different grid.
            v1.woundInfoList = Convert.ToString(i("woundInfoList"))
            If v1.woundInfoList <> "" Then
                Dim w1cnt As Integer = i("woundInfoList").Count - 1
                ReDim Preserve v1.WIL_category(0 To w1cnt)
                ReDim Preserve v1.WIL_militaryType(0 To w1cnt)
                ReDim Preserve v1.WIL_wondName(0 To w1cnt)
                ReDim Preserve v1.WIL_grade(0 To w1cnt)
                ReDim Preserve v1.WIL_result(0 To w1cnt)
                ReDim Preserve v1.WIL_date(0 To w1cnt)
                ReDim Preserve v1.WIL_reception(0 To w1cnt)

                ' Rows are sized first so the cell writes below stay in range.
                Me.sprSinGum.Sheets(0).RowCount = w1cnt + 1
                For a = 0 To w1cnt
                    v1.WIL_category(a) = Convert.ToString(i("woundInfoList")(a).SelectToken("category"))
                    v1.WIL_militaryType(a) = Convert.ToString(i("woundInfoList")(a).SelectToken("militaryType"))
                    v1.WIL_wondName(a) = Convert.ToString(i("woundInfoList")(a).SelectToken("wondName"))
                    v1.WIL_grade(a) = Convert.ToString(i("woundInfoList")(a).SelectToken("grade"))
                    v1.WIL_result(a) = Convert.ToString(i("woundInfoList")(a).SelectToken("result"))
                    v1.WIL_date(a) = Convert.ToString(i("woundInfoList")(a).SelectToken("date"))
                    v1.WIL_reception(a) = Convert.ToString(i("woundInfoList")(a).SelectToken("reception"))

                    With Me.sprSinGum.Sheets(0)
                        .Cells(a, .Columns.Item("구분").Index).Value = v1.WIL_category(a)
                        .Cells(a, .Columns.Item("군별").Index).Value = v1.WIL_militaryType(a)
                        .Cells(a, .Columns.Item("인정상이처명").Index).Value = v1.WIL_wondName(a)
                        .Cells(a, .Columns.Item("등급").Index).Value = v1.WIL_grade(a)
                        .Cells(a, .Columns.Item("처리결과").Index).Value = v1.WIL_result(a)
                        .Cells(a, .Columns.Item("처리일자").Index).Value = v1.WIL_date(a)
                    End With
                Next
            End If

            v1.woundETCList = Convert.ToString(i("woundETCList"))
            If v1.woundETCList <> "" Then
                Dim w2cnt As Integer = i("woundETCList").Count - 1
                ReDim Preserve v1.WEL_branchOffice(0 To w2cnt)
                ReDim Preserve v1.WEL_militaryType(0 To w2cnt)
                ReDim Preserve v1.WEL_wondName(0 To w2cnt)
                ReDim Preserve v1.WEL_mdclCheckDate(0 To w2cnt)
                ReDim Preserve v1.WEL_mdclCheckName(0 To w2cnt)
                ReDim Preserve v1.WEL_result(0 To w2cnt)
                ReDim Preserve v1.WEL_date(0 To w2cnt)
                ReDim Preserve v1.WEL_reception(0 To w2cnt)
                ReDim Preserve v1.WEL_etcMsg(0 To w2cnt)

                ' Rows are sized first so the cell writes below stay in range.
                Me.sprDeungWe.Sheets(0).RowCount = w2cnt + 1
                For a = 0 To w2cnt
                    v1.WEL_branchOffice(a) = Convert.ToString(i("woundETCList")(a).SelectToken("branchOffice"))
                    v1.WEL_militaryType(a) = Convert.ToString(i("woundETCList")(a).SelectToken("militaryType"))
                    v1.WEL_wondName(a) = Convert.ToString(i("woundETCList")(a).SelectToken("wondName"))
                    v1.WEL_mdclCheckDate(a) = Convert.ToString(i("woundETCList")(a).SelectToken("mdclCheckDate"))
                    v1.WEL_mdclCheckName(a) = Convert.ToString(i("woundETCList")(a).SelectToken("mdclCheckName"))
                    v1.WEL_result(a) = Convert.ToString(i("woundETCList")(a).SelectToken("result"))
                    v1.WEL_date(a) = Convert.ToString(i("woundETCList")(a).SelectToken("date"))
                    v1.WEL_reception(a) = Convert.ToString(i("woundETCList")(a).SelectToken("reception"))
                    v1.WEL_etcMsg(a) = Convert.ToString(i("woundETCList")(a).SelectToken("etcMsg"))

                    With Me.sprDeungWe.Sheets(0)
                        .Cells(a, .Columns.Item("지청").Index).Value = v1.WEL_branchOffice(a)
                        .Cells(a, .Columns.Item("군별").Index).Value = v1.WEL_militaryType(a)
                        .Cells(a, .Columns.Item("인정상이처명").Index).Value = v1.WEL_wondName(a)
                        .Cells(a, .Columns.Item("신검일자").Index).Value = v1.WEL_mdclCheckDate(a)
                        .Cells(a, .Columns.Item("신검과명").Index).Value = v1.WEL_mdclCheckName(a)
                        .Cells(a, .Columns.Item("처리결과").Index).Value = v1.WEL_result(a)
                        .Cells(a, .Columns.Item("처리일자").Index).Value = v1.WEL_date(a)

                    End With
                    ' The label is overwritten on every row, so it ends with the last row's
                    ' etcMsg. An empty list leaves the label unchanged.
                    Me.lblwoundETCmsg.Text = v1.WEL_etcMsg(a)

                Next
            End If


            v1.warInfo = Convert.ToString(i("warInfo"))
            If v1.warInfo <> "" Then
                v1.WI_veteransNo = Convert.ToString(i("warInfo").SelectToken("veteransNo"))
                v1.WI_reductionRate = Convert.ToString(i("warInfo").SelectToken("reductionRate"))
            End If
            ' The war and discharge fields also run outside their If blocks and keep earlier
            ' values when the section is missing.
            Me.txtCjBohunNum.Text = v1.WI_veteransNo
            Me.txtCjGamMyunR.Text = v1.WI_reductionRate

            v1.dischargeInfo = Convert.ToString(i("dischargeInfo"))
            If v1.dischargeInfo <> "" Then
                v1.DI_veteransNo = Convert.ToString(i("dischargeInfo").SelectToken("veteransNo"))
                v1.DI_reductionRate = Convert.ToString(i("dischargeInfo").SelectToken("reductionRate"))
            End If
            Me.txtGdBohunNum.Text = v1.DI_veteransNo
            Me.txtGdGamMyunR.Text = v1.DI_reductionRate

        Next

        '//성공여부
        Dim result As String
        ' Index 1 holds the status fields, so the reply must have at least two elements or this
        ' throws. That element also went through the loop above, where its missing section keys
        ' were simply skipped.
        Dim pFAMILY_LNO As String = resobj(1).SelectToken("P_FAMILY_LNO")
        Dim pVETERANS_NO As String = resobj(1).SelectToken("P_VETERANS_NO")
        Dim pHOSP_CD As String = resobj(1).SelectToken("P_HOSP_CD")
        Dim pPT_NAME As String = resobj(1).SelectToken("P_PT_NAME")
        Dim pCALL_IP As String = resobj(1).SelectToken("P_CALL_IP")
        Dim pUSER_ID As String = resobj(1).SelectToken("P_USER_ID")
        Dim pORG_MRK As String = resobj(1).SelectToken("P_ORG_MRK")
        Dim pLOG_HOW As String = resobj(1).SelectToken("P_LOG_HOW")
        result = resobj(1).SelectToken("success")
        Dim pOUTERRCD As String = resobj(1).SelectToken("P_OUTERRCD")
        Dim pOUTERRMSG As String = resobj(1).SelectToken("P_OUTERRMSG")

    End Sub

    ''' <summary>
    ''' ValueSetting leaves a grid untouched when its list key is absent. Clearing all four grids to
    ''' zero rows stops rows from a previous reply from staying on screen.
    ''' </summary>
    Private Sub sprInit()
        Me.sprQulify.Sheets(0).RowCount = 0
        Me.sprSangicheo.Sheets(0).RowCount = 0
        Me.sprSinGum.Sheets(0).RowCount = 0
        Me.sprDeungWe.Sheets(0).RowCount = 0


    End Sub
End Class
