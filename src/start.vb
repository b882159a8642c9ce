' Holds the state for a Windows form that talks to serial-port devices (iButton, RFID and VFD) and
' keeps fingerprint data, with flags, buffers and settings bytes shared by the other parts of this
' partial class. The constructor builds the designer controls, and Dispose releases the designer
' container before the base form.
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.Win32
Imports DPUruNet

Partial Public Class start
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Public ArrXMLFILE As New List(Of String)     'XML payment folder file for QC_check process
    Dim version As String = "U01-4000-000-01-20200826"

    Dim Flag_CashDetect As Boolean = False
    Dim Flag_Ibutton As Boolean = False
    Dim Battery_ControlFlag As String = ""
    Dim IButton_ControlFlag As String = ""

#Region "ibutton data variable"
    Dim com_IBT As System.IO.Ports.SerialPort = Nothing
    Dim IBT_name As String = ""
    Dim IBT_read_flag As Boolean = False
    Dim IBT_thread_stop_flag As Boolean = False
#End Region

#Region "FingerPrint data variable"
    ''' <summary>
    ''' Starts empty, so a lookup by any Short key fails until an entry is added.
    ''' </summary>
    Dim _fmds As Dictionary(Of Short, Fmd) = New Dictionary(Of Short, Fmd)() 'different finger  Primary=Sencodary=All
#End Region

#Region "RFID data variable"
    Dim com_RFID As System.IO.Ports.SerialPort = Nothing
    Dim RFID_name As String = ""
    Dim RFID_read_flag As Boolean = False           'USE IF_UPDATE_PARAMETER
    Dim RFID_thread_stop_flag As Boolean = False    'USE IF_RFID_THREAD_CLOSE()
#End Region

#Region "VFD data variable"
    Dim open_success As Integer = 0
    Dim com_VFD As System.IO.Ports.SerialPort = Nothing
    Dim com_VFD_name As String = ""
    Dim VFD_buffer As Byte = 0
#End Region

    Dim check_type As Integer = 0
    ''' <summary>
    ''' A VB upper bound of 64 gives 65 bytes, indexes 0 through 64.
    ''' </summary>
    Dim check_data(64) As Byte
    Dim check_ptr As Integer = 0

    Dim VFD_baud As Integer = 0
    Dim testByte As Byte = 0

    Dim fw_ver_title As String = "Device FW Version:   "

#Region "for VFD settings buff and flag"
    Dim pFont As Byte = 0
    Dim pType As Byte = 0
    Dim pRate As Byte = 0
    Dim pcodepage As Byte = 0
#End Region

    ''' <summary>
    ''' The bound 7 gives 8 bytes.
    ''' </summary>
    Dim Led_tmp(7) As Byte
    Dim dev_name As String = String.Empty

    Dim IO_INDEX As Boolean
    Dim SelectIndex As Integer
    Dim all_path As String
    Dim filename As String

    ''' <summary>
    ''' InitializeComponent creates the designer controls, so it must run before any code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose call and only when it was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
