Option Explicit On
Imports System.Runtime.InteropServices

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    '処理が正常に進んでいるかのフラグ
    Dim working As Boolean = True
    '============================================================
    'ＩＯチェックのための追加
    Dim P6box_flg As Boolean = False
    ''' <summary>
    ''' Form2_Load sets this True only around its one recall_Click call and clears it right after.
    ''' </summary>
    Dim factory_flg As Boolean = False '2005/11/29 生技仕様のON/OFFを追加
    '============================================================

    'メッセージボックス内でのボタンが押されたボタンを格納
    '1=OK,2=キャンセル,3=中止,4=再試行,5=無視,6=はい,7=いいえ
    Public msgbox_num As Integer = 0

    '個別数値入力があったかのフラグ
    Dim flg_from_combobox As Boolean = False

    'ウィンドウメッセージ
    Dim help_str(43) As String

    ''' <summary>
    ''' subGetFolderAllTxtFileName sets this on every scan. When it is False the path array may be
    ''' empty or hold an earlier scan, so callers test it before reading the array.
    ''' </summary>
    Dim flg_file_exit As Boolean = True '書き込みファイルが存在すればTrue

    ''' <summary>
    ''' change_rate_600 sets this False when the port reopens and True when any step throws.
    ''' </summary>
    Dim link_chk_flg As Boolean = False

    Dim P3box_flg As Boolean = True
    Dim P4box_flg As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's disposal run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
