' Runs on the form's Load event, passing the form to SpreadSetCursor, then calling sprInit and
' ValueSetting in that order.
Option Strict On
Option Explicit On

Imports pelnodexModComSpread

Partial Public Class frmBohunQualify
    Inherits System.Windows.Forms.Form

    Private Sub frmBohunQualify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SpreadSetCursor(Me)

        sprInit()
        ValueSetting()
    End Sub

End Class
