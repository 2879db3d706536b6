<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    ''' <summary>
    ''' InitializeComponent creates and wires every control field declared below. Any constructor
    ''' code that reads those fields must come after this call, or it will find them Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose (disposing is True). On the
            ' finalizer path they may already be collected and must not be touched. The container
            ' stays Nothing when the designer added no non-visual components, hence the null
            ' check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal runs in Finally so the form still releases its own handle and child
            ' controls when disposing the container throws. Moving this call into the Try would
            ' skip it on that failure.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

#Region "プロパティ"

    ''' <summary>
    ''' This public field has no initializer and stays Nothing until a caller assigns it. Code that
    ''' reads it first gets no array at all, not an empty one.
    ''' </summary>
    Public BugakariLineItemRow As DataRow()

    ''' <summary>
    ''' 施工歩掛編集用の作業データテーブル
    ''' </summary>
    Public SekoLineItemEditTable As DataTable

    ''' <summary>
    ''' 施工歩掛用の作業データテーブル
    ''' </summary>
    Public SekoLineItem As DataTable

    ''' <summary>
    ''' 施工歩掛用の項目データテーブル
    ''' </summary>
    Public SekoItem As DataTable

    ''' <summary>
    ''' 機械損料表用のデータテーブル
    ''' </summary>
    Public KikaiSonryo As DataTable

    ''' <summary>
    ''' 積算数量
    ''' </summary>
    Public SekisanSuryo As Integer

    ''' <summary>
    ''' メイン設定値データテーブル
    ''' </summary>
    Public SettingValue As DataTable


    ''' <summary>
    ''' 施工歩掛の項目ID
    ''' </summary>
    Public SekoItemID As Integer


#End Region


#Region "変数宣言"
    ''' <summary>
    ''' Plugin
    ''' </summary>
    Private Plugin As Plugin

    ''' <summary>
    ''' 設定値行の配列
    ''' </summary>
    Private SettingValueRow As DataRow()

    ''' <summary>
    ''' 機械損料表の行ID
    ''' </summary>
    Private kikaiSonryoID As Integer

    ''' <summary>
    ''' 標準数量
    ''' </summary>
    Private Const StdSuryo As Integer = 1

#End Region


End Class
