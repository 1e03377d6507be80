Imports Controlli.Utility
Imports System.Threading
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.IO
Imports Easy_ZE_4DI2AI2DO.sysSerialNumber_Manager
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of these is an instance field, and none is Shared, so every open Procedura_guidata form
    ''' keeps its own copy.
    ''' </summary>
    Private cult As String             'varibili globali
    Private mode As Integer
    ''' <summary>
    ''' Being Public, it can be read and replaced from outside the form. It starts as Nothing until
    ''' assigned.
    ''' </summary>
    Public inifile As String
    Dim ricautComs() As String
    ''' <summary>
    ''' This starts at 0, which is the first index of ricautComs once that array exists.
    ''' </summary>
    Dim ricautIndCom As Integer
    'inizializzazione variabili per il file .ini

    ''' <summary>
    ''' Integer fields start at 0, so fw, stato, mode and moduloTipo read 0 before any value is
    ''' stored.
    ''' </summary>
    Dim fw As Integer

    Dim uploadFirmware As Boolean
    Dim testMode As Boolean 'aggiunto per test in serie su macchina
    ''' <summary>
    ''' Declared with empty parentheses, this array is Nothing until one is assigned. Reading Length
    ''' or an element before that throws NullReferenceException.
    ''' </summary>
    Dim firmwareUpdate() As Byte
    ''' <summary>
    ''' This starts at 0, the first element of firmwareUpdate. Once it equals firmwareUpdate.Length
    ''' it points past the end, and indexing there throws IndexOutOfRangeException; for a 1024-byte
    ''' array the last valid index is 1023.
    ''' </summary>
    Dim firmwareUpdateIndex As Integer
    Dim moduloTipo As Integer

    ' Default configuration
    Dim defaultBaudRateIndex1 As Integer
    Dim lastBaudRateIndex1 As Integer
    Dim defaultBaudRateIndex2 As Integer
    Dim lastBaudRateIndex2 As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label65 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents PictureBox32 As PictureBox

    Const moduloZE4DI2AI2DO As Integer = 0
    Const moduloZE2AI As Integer = 1
    Const moduloZ4DI2AI2DO As Integer = 2

    Private Sub visualizzaMsg(ByVal s As String)
        MessageBox.Show(Me, s, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' ex may be Nothing; otherwise its message follows the text on a new line.
    ''' </summary>
    Private Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        If ex IsNot Nothing Then s &= vbCrLf & ex.Message
        MessageBox.Show(Me, s, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Return MessageBox.Show(Me, s, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
    End Function

    Private Sub nuovaTab()
    End Sub

    Private Sub showHelp()
    End Sub

    Private Sub initMac()
    End Sub

End Class
