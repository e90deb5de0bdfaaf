''' <summary>The main program's part: a form with the two combo boxes that the dialog sets. Each
''' item's second character is its code.</summary>
Public Class CallerForm
    Inherits Form

    Public cmbGongsang As New ComboBox
    Public cmbBohun As New ComboBox

    Public Sub New()
        cmbGongsang.Items.AddRange({"[0] 일반", "[4] 국가유공자 1급", "[7] 지방유공자"})
        cmbBohun.Items.AddRange({"[0] 감면없음", "[1] 감면 60%", "[9] 감면 90%", "[S] 보훈보상대상자"})
    End Sub
End Class

Public Module Program

    ''' <summary>Opens the dialog on the reply in the JSON file named on the command line, then prints
    ''' what the caller reads back.</summary>
    Public Sub Main(args As String())
        Dim caller As New CallerForm
        Dim dlg As New frmBohunQualify With {.MainForm = caller, .responseData = IO.File.ReadAllText(args(0))}
        dlg.ShowDialog()
        Console.WriteLine("BohunNum: " & dlg.BohunNum)
        Console.WriteLine("CancelBool: " & dlg.CancelBool)
        Console.WriteLine("cmbGongsang: " & Convert.ToString(caller.cmbGongsang.SelectedItem))
        Console.WriteLine("cmbBohun: " & Convert.ToString(caller.cmbBohun.SelectedItem))
    End Sub

End Module
