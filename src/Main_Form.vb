' Declares Main_Form's class-level state: grid text and button columns, a toolbar separator and
' button, and Integer, String and Boolean variables. No logic sits here. Because the class is
' Partial, every other part of Main_Form shares these fields and can read or change them.
Imports System.IO.Ports
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declared WithEvents, so methods in any part of the partial class can handle these controls'
    ''' events through a Handles clause.
    ''' </summary>
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_sendPrm As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridView_receivePrm As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MOMCH As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' Dim at class level makes these fields Private, and each starts at its type's default (0,
    ''' False or Nothing) until assigned.
    ''' </summary>
    Dim cont_ter As Integer

    Dim outou As Boolean
    Dim PRM_jusin_data As String


    Dim Pnt_No As Integer             'ポイント番号
    Dim Pnt_Mode As String            'ポイントモード
    Dim Pnt_iti As String             'ポイント位置
    Dim Pnt_sokudo As String          'ポイント速度
    Dim Pnt_tikara As String          'ポイント加速力

    Dim Zon_First As String           'ゾーン範囲先頭
    Dim Zon_Last As String           'ゾーン範囲終端

    Dim Pnt_Grid As String
    Dim Prm_Grid As String

    Dim T_Time As Boolean                  'グリッド入力スイッチ

    Dim Stop_Command As Boolean
    Dim Button_Command As Integer

    Dim PRM_SwitchOrPrm As String

    Dim PRM_AddressPrm As String
    Dim PRM_AddressSwitch As String

    ''' <summary>
    ''' Ver_Controller starts as Nothing, not an empty string, so any read before assignment must
    ''' allow for Nothing.
    ''' </summary>
    Dim Ver_Controller As String
    Dim H_ORG As Integer

    Dim Teach_End As Boolean
    Dim kai_count As Integer
    Dim hei_count As Integer

    Dim INIT_PRM_Menu As Integer
    Dim tuusin_error As Boolean
    Dim no_reply_error As Boolean
    Dim kaihei_stop As Boolean
    Dim Teach_Sentaku As Boolean

    Dim PRM35_data As Integer

    Dim ORG_data As Integer

    Dim Is_Port_Open_Error As Boolean
    Dim IsMoving As Boolean

    Dim PutSendDataPosition As Integer

    Dim SendTiming As Boolean

    Dim easy_end As Boolean
    Dim easy_now_counter As Integer


    Dim is_controller_ccd As Boolean

    Dim easy_last_counter As Integer

    Dim DisplayLength As Integer

    'タイマー間隔(標準)

End Class
