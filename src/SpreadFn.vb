Imports FarPoint.Win.Spread

Namespace Global.pelnodexModComSpread

    Public Module SpreadFn

        ''' <summary>
        ''' Sets the normal arrow as the pointer over the cells of every grid on the form, however
        ''' deeply it is nested in panels.
        ''' </summary>
        Public Sub SpreadSetCursor(frm As Form)
            Dim pending As New Stack(Of Control)
            pending.Push(frm)
            While pending.Count > 0
                Dim ctl As Control = pending.Pop()
                If TypeOf ctl Is FpSpread Then
                    DirectCast(ctl, FpSpread).SetCursor(CursorType.Normal, Cursors.Default)
                End If
                For Each child As Control In ctl.Controls
                    pending.Push(child)
                Next
            End While
        End Sub

    End Module

End Namespace
