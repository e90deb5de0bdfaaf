Imports pelnodexModCommon.CommonFunction

Imports FarPoint.Win.Spread.CellType ' 스프래드 셀에 사용되는 각 종 effect 들...
Imports Newtonsoft.Json
Imports pelnodexModComSpread.SpreadFn
Imports System.Runtime.InteropServices
Imports GrapeCity.Spreadsheet

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBohunQualify
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are declared WithEvents so that any method carrying a Handles clause for one
    ''' of them is wired to its events automatically, and rewired if the field is reassigned.
    ''' </summary>
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtMeritJumin As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtMeritName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRdINaeyok As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRdINsayu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRdIDgubun As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRdIBohun As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRdIJumin As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRdIName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRdIGwange As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRdIYname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRdIGubun As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PanelEx10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents PanelEx23 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx25 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents PanelEx26 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx24 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx21 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PanelEx19 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx22 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx20 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PanelEx29 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx28 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx27 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label11 As Label
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' Only these two buttons are Public, unlike the Friend controls above, so code outside this
    ''' assembly can also reach them.
    ''' </summary>
    Public WithEvents btnConfirm As DevComponents.DotNetBar.ButtonX
    Public WithEvents btnExit As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' Typed as Object, so whatever form the caller assigns can be stored, but its members can only
    ''' be reached through a cast or late binding.
    ''' </summary>
    Public MainForm As Object
    ''' <summary>
    ''' These public fields are never initialized here: responseData and BohunNum stay Nothing and
    ''' CancelBool stays False until something assigns them, and a caller reading them first gets
    ''' those defaults.
    ''' </summary>
    Public responseData As String
    Public BohunNum As String
    Public CancelBool As Boolean

    ''' <summary>
    ''' InitializeComponent creates the controls and assigns the fields above, so any code that
    ''' touches a control must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that the base Dispose still runs even if disposing the component
        ' container throws.
        Try
            ' The container is disposed only on an explicit Dispose, not on finalization, when
            ' managed objects may already be gone. It may also be Nothing if no designer component
            ' needed it, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form then releases its window handle and disposes the child controls it
            ' hosts.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
