' Turns the result in the first row of the sprQulify sheet into selections on MainForm's
' cmbGongsang and cmbBohun combo boxes, then returns the entered number through BohunNum. The
' confirm button branches first on the 감면대상 cell and then on the 감면율 cell. Each branch picks the
' first combo item whose second character equals a fixed code. The confirm path and the FormClosed
' handler both copy txtRdIBohun.Text into BohunNum, while the exit button sets CancelBool first so
' the close handler skips that copy. ResponseValue groups the fields of a qualification response
' into prefixed sections.
Imports DevComponents.Editors.DateTimeAdv
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Partial Public Class frmBohunQualify
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only row 0 of the qualification sheet is read, so further rows have no effect on the
    ''' selection. If a cell value matches none of the cases, both combo boxes stay as they were,
    ''' but the number is still copied and the form still closes.
    ''' </summary>
    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        Dim shtQulify As SheetView = sprQulify.Sheets(0)
        Select Case CStr(shtQulify.Cells(0, shtQulify.Columns("감면대상").Index).Value)
            Case "국비"
                Select Case shtQulify.Cells(0, shtQulify.Columns("감면율").Index).Value
                    Case "100%"
                        ' Mid is 1-based, so an item whose text is "A4xx" matches. Text shorter
                        ' than two characters yields an empty string and never matches. If no item
                        ' matches, the previous selection stays, and Exit For keeps only the first
                        ' match.
                        For i = 0 To MainForm.cmbGongsang.items.count - 1
                            Dim item As Object = MainForm.cmbGongsang.items(i)
                            If Mid(item.ToString, 2, 1) = "4" Then '국가유공자1급
                                MainForm.cmbGongsang.selecteditem = MainForm.cmbGongsang.items(i)
                                Exit For
                            End If
                        Next

                    Case "하단참조" '국가유공자 보훈대상자 중 제일 높은 것. 보훈서가 있을 경우 해당 보훈대상자로 보고 진행. 보훈서가 없으면 더 높은 국가유공자로 진행
                        ' The cmbBohun choice depends only on whether the sprSangicheo sheet has
                        ' at least one row, not on its contents. With zero rows, cmbBohun is left
                        ' untouched.
                        If sprSangicheo.Sheets(0).RowCount >= 1 Then
                            For i = 0 To MainForm.cmbBohun.items.count - 1
                                Dim item As Object = MainForm.cmbBohun.items(i)
                                If Mid(item.ToString, 2, 1) = "S" Then '보훈보상대상자 인경우
                                    MainForm.cmbBohun.selecteditem = MainForm.cmbBohun.items(i)
                                    Exit For
                                End If
                            Next
                        End If

                        ' This loop runs whatever the row check above found, so in this branch
                        ' cmbGongsang ends on the "4" item whenever one exists, and cmbBohun may
                        ' change as well.
                        For i = 0 To MainForm.cmbGongsang.items.count - 1
                            Dim item As Object = MainForm.cmbGongsang.items(i)
                            If Mid(item.ToString, 2, 1) = "4" Then '국가유공자1급
                                MainForm.cmbGongsang.selecteditem = MainForm.cmbGongsang.items(i)
                                Exit For
                            End If
                        Next

                    Case "해당없음" '지방유공자가 있을 경우 하단의 보훈대상자들만 정보 열람가능
                        ' Unlike the other two 국비 cases, this one gives cmbGongsang the "7" item.
                        ' cmbBohun is then set only under the same sprSangicheo row test.
                        For i = 0 To MainForm.cmbGongsang.items.count - 1
                            Dim item As Object = MainForm.cmbGongsang.items(i)
                            If Mid(item.ToString, 2, 1) = "7" Then '지방유공자
                                MainForm.cmbGongsang.selecteditem = MainForm.cmbGongsang.items(i)
                                Exit For
                            End If
                        Next
                        If sprSangicheo.Sheets(0).RowCount >= 1 Then
                            For i = 0 To MainForm.cmbBohun.items.count - 1
                                Dim item As Object = MainForm.cmbBohun.items(i)
                                If Mid(item.ToString, 2, 1) = "S" Then '보훈보상대상자 인경우
                                    MainForm.cmbBohun.selecteditem = MainForm.cmbBohun.items(i)
                                    Exit For
                                End If
                            Next
                        End If
                End Select

            ' Under 감면 only cmbBohun is changed, and cmbGongsang keeps whatever it held before.
            Case "감면"
                Select Case shtQulify.Cells(0, shtQulify.Columns("감면율").Index).Value
                    ' Each rate maps to one code: "90%" to "9", "60%" to "1" and "해당없음" to "0".
                    ' Any other rate text changes nothing.
                    Case "90%"
                        For i = 0 To MainForm.cmbBohun.items.count - 1
                            Dim item As Object = MainForm.cmbBohun.items(i)
                            If Mid(item.ToString, 2, 1) = "9" Then '감면1급
                                MainForm.cmbBohun.selecteditem = MainForm.cmbBohun.items(i)
                                Exit For
                            End If
                        Next
                    Case "60%"
                        For i = 0 To MainForm.cmbBohun.items.count - 1
                            Dim item As Object = MainForm.cmbBohun.items(i)
                            If Mid(item.ToString, 2, 1) = "1" Then '감면1급
                                MainForm.cmbBohun.selecteditem = MainForm.cmbBohun.items(i)
                                Exit For
                            End If
                        Next
                    Case "해당없음"
                        For i = 0 To MainForm.cmbBohun.items.count - 1
                            Dim item As Object = MainForm.cmbBohun.items(i)
                            If Mid(item.ToString, 2, 1) = "0" Then
                                MainForm.cmbBohun.selecteditem = MainForm.cmbBohun.items(i)
                                Exit For
                            End If
                        Next
                End Select
        End Select

        ' BohunNum is set before Close, so the value is in place when closing begins. The
        ' FormClosed handler then writes the same text again unless CancelBool is already True.
        BohunNum = txtRdIBohun.Text
        Me.Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' CancelBool is set before Dispose so that the FormClosed handler, which tests it, leaves
        ' BohunNum unchanged on cancel.
        CancelBool = True
        Me.Dispose()
    End Sub

    Private Sub frmBohunQualify_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing by any path other than the exit button, such as the window's close box, still
        ' copies the text into BohunNum while CancelBool is False.
        If CancelBool = False Then
            BohunNum = txtRdIBohun.Text
        End If

    End Sub

    ''' <summary>
    ''' Each section starts with a plain String field (qualificationList, reductionInfo,
    ''' meritoriousInfo and so on), followed by fields carrying that section's prefix. List sections
    ''' use String arrays, and single-record sections use plain strings. The arrays are declared
    ''' without bounds, so they are Nothing until assigned, and code that fills a new value must
    ''' allocate them before indexing.
    ''' </summary>
    Public Structure ResponseValue
        Dim qualificationList As String
        Dim QL_index() As String
        Dim QL_veteransNo() As String
        Dim QL_targetCategory() As String
        Dim QL_whyNot() As String
        Dim QL_newGrade() As String
        Dim QL_rdcNM() As String
        Dim QL_pct() As String
        Dim QL_medDTL() As String

        Dim reductionInfo As String
        Dim RdI_imgUrl As String
        Dim RdI_pinId As String
        Dim RdI_name As String
        Dim RdI_relation As String
        Dim RdI_reductionCategory As String
        Dim RdI_whyNot As String
        Dim RdI_veteransNo As String
        Dim RdI_category As String
        Dim RdI_medDTL As String

        Dim meritoriousInfo As String
        Dim MI_name As String
        Dim MI_pinId As String
        Dim MI_familyYNResult As String
        Dim MI_regDate As String
        Dim MI_regDateRed As String

        Dim authorizedInfo As String
        Dim AI_name As String
        Dim AI_pinId As String
        Dim AI_relation As String
        Dim AI_regProcDate As String
        Dim AI_treatmentStatus As String
        Dim AI_branchOffice As String
        Dim AI_regDate As String
        Dim AI_addr As String
        Dim AI_deathDate As String
        Dim AI_tel As String
        Dim AI_phone As String

        ''' <summary>
        ''' The wondIL_ arrays and the WIL_ arrays below are separate sections with separate
        ''' prefixes, so data written to one does not appear in the other.
        ''' </summary>
        Dim wondInfoList As String
        Dim wondIL_num() As String
        Dim wondIL_category() As String
        Dim wondIL_grade() As String
        Dim wondIL_judgmentDate() As String

        Dim diseaseCaseInfo As String
        Dim DCI_kcdCode As String
        Dim DCI_diseaseCase As String

        Dim woundInfoList As String
        Dim WIL_category() As String
        Dim WIL_militaryType() As String
        Dim WIL_wondName() As String
        Dim WIL_grade() As String
        Dim WIL_result() As String
        Dim WIL_date() As String
        Dim WIL_reception() As String

        Dim woundETCList As String
        Dim WEL_branchOffice() As String
        Dim WEL_militaryType() As String
        Dim WEL_wondName() As String
        Dim WEL_mdclCheckDate() As String
        Dim WEL_mdclCheckName() As String
        Dim WEL_result() As String
        Dim WEL_date() As String
        Dim WEL_reception() As String
        Dim WEL_etcMsg() As String

        ''' <summary>
        ''' The war and discharge sections each hold a single veterans number and reduction rate as
        ''' strings, with no arrays.
        ''' </summary>
        Dim warInfo As String
        Dim WI_veteransNo As String
        Dim WI_reductionRate As String
        Dim dischargeInfo As String
        Dim DI_veteransNo As String
        Dim DI_reductionRate As String
    End Structure

End Class
