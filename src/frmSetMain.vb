Imports System
Imports System.Net.Sockets
Imports System.IO
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSetMain
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These arrays are plain fields, not WithEvents, and are declared without bounds. Each one is
    ''' Nothing until an array is assigned, and indexing it earlier throws NullReferenceException.
    ''' Handles clauses cannot name their elements, so events of controls reached only through them
    ''' need AddHandler.
    ''' </summary>
    Private txtADRname As System.Windows.Forms.TextBox()
    Private txtADRadrs As System.Windows.Forms.TextBox()
    Private txtBody As System.Windows.Forms.TextBox()
    Private txtSubject As System.Windows.Forms.TextBox()
    ''' <summary>
    ''' The form declares cmbTOCC fields for rows 0 to 9, A and B, each with columns 0 to 4, so 12
    ''' rows × 5 = 60 combo boxes. A two-dimensional array gets its bounds when created, and ReDim
    ''' Preserve can change only its last dimension.
    ''' </summary>
    Private cmbTOCC As System.Windows.Forms.ComboBox(,)
    ''' <summary>
    ''' lblTOCC fields exist only for rows 0 to 7 (lblTOCC00 to lblTOCC74), 8 × 5 = 40 labels.
    ''' cmbTOCC also has rows 8, 9, A and B, so a loop over all 12 combo rows cannot count on a
    ''' matching label.
    ''' </summary>
    Private lblTOCC As System.Windows.Forms.Label(,)
    Private cmbTrig As System.Windows.Forms.ComboBox()
    Private txtLimit As System.Windows.Forms.TextBox()
    Private txtHyst As System.Windows.Forms.TextBox()
    Private rbtnDHCP As System.Windows.Forms.RadioButton()
    Private txtIPadr As System.Windows.Forms.TextBox()

#Region " Vars "
    'TCP
    ''' <summary>
    ''' NetworkStream.Read returns whatever bytes have arrived, which can be fewer than requested,
    ''' so one reply may span several reads. A return of 0 means the remote side closed the
    ''' connection. Closing the TcpClient also closes this stream, so it cannot be read or written
    ''' after the client is closed.
    ''' </summary>
    Dim MyStream As System.Net.Sockets.NetworkStream        'Provide the underlying stream of data.
    Dim SendMessage As Byte()
    ''' <summary>
    ''' After a Read, only the first count bytes reported by that call hold new data. The rest of
    ''' the array keeps what was there before.
    ''' </summary>
    Dim receiveBytes As Byte()
    ''' <summary>
    ''' Bytes become text only through an encoding. A multi-byte character split across two reads
    ''' decodes wrongly unless the bytes are joined before decoding.
    ''' </summary>
    Dim returnData As String
    '----------
    Dim Rcv As String                                       '受信データ(文字列確定済)バッファ
    '----------
    '
    Dim RDBDF As Integer
    Dim RW_Count As Integer                                 'ハードウェアから読み込むデータ数(設定値をすべて.んだら18)
    Dim line As String
    ''' <summary>
    ''' Because DBG is a Const, every If DBG test is decided at compile time. Turning it on needs a
    ''' rebuild, not a runtime switch.
    ''' </summary>
    Private Const DBG As Boolean = False                    'DBG生きているときtrue

#End Region

#Region " Const define "
    '★メッセージ
    Private Const MAXLENMES As Integer = 200                '1メール文,メッセージの長さ
    Private Const MAXCNT As Integer = 88
#End Region

    'CV-62の印字内容
    Private Const FixedTimeBody As String = _
       "20xx-xx-xx" & vbCrLf & " Tue xx:xx" & vbCrLf & "----------" & vbCrLf & _
       " SW1 :    " & vbCrLf & " SW2 :    " & vbCrLf & " SW3 :    " & vbCrLf & " SW4 :    " & vbCrLf & _
       " SW5 :    " & vbCrLf & " SW6 :    " & vbCrLf & " SW7 :    " & vbCrLf & " SW8 :    " & vbCrLf & vbCrLf & _
       " AN1 :    " & vbCrLf & " AN2 :    " & vbCrLf & " AN3 :    " & vbCrLf & vbCrLf

#Region " Window's declare "
    ''' <summary>
    ''' The kernel32 GetTickCount returns an unsigned 32-bit count of milliseconds since system
    ''' start, but this declaration reads it into a signed Integer. After 2^31 ms, about 24.9 days
    ''' of uptime, the value turns negative. After 2^32 ms, about 49.7 days, it wraps back to 0.
    ''' With Visual Basic's default overflow checking, subtracting two readings that straddle the
    ''' sign change throws OverflowException. For example, 2147483000 minus -2147483000 is
    ''' 4294966000, which does not fit in Integer.
    ''' </summary>
    Public Declare Function GetTickCount Lib "kernel32" () As Integer

#End Region

End Class
