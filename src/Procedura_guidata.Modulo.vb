' Drives a serial Modbus module from a wizard form: it reads the module's configuration registers
' into the form's controls, writes them back, polls a live test block, streams a firmware image,
' and saves or loads the same settings in an INI file. Most operations call apriPorta to reopen
' the port and bind mRtu to mCom, then work through fixed register blocks in order, treating an
' empty reply as failure and handing off to an error helper that closes the port and shows a
' message. The field stato names the wizard page and nuovaTab shows it, while
' ricautComs(ricautIndCom) is the port every open uses. Three timers carry the stepwise work:
' TimerRA tries one port per tick, TimerTest polls registers 200-238, and TimerDwn sends one
' firmware block per tick.
Imports System.Globalization
Imports System.Threading
Imports System.Threading.Thread
Imports System.Resources
Imports Controlli.DGV_utils
Imports System.ComponentModel
Imports System.Math
Imports Controlli
Imports System.IO.Path
Imports System.Xml
Imports System.IO

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mCom is the serial port and mRtu the Modbus master over it; apriPorta and leggiCodice rebind
    ''' mRtu to mCom after each open, and every register read or write in this class goes through
    ''' mRtu.
    ''' </summary>
    Private mCom As New clsSeriale, mRtu As New clsModbus
    ''' <summary>
    ''' Writes the form's settings block by block in a fixed order, moving pBar1 along. The first
    ''' block whose write returns an empty reply stops the send, closes the port and, when sh is
    ''' True, shows SendErr; blocks already written stay on the module. True only when every write,
    ''' including the two closing commands, got a reply.
    ''' </summary>
    Public Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        Try
            apriPorta()
            Dim risp() As Integer = {}, buff() As Byte = {}
            pBar1.Value = 10
            ' ReDim risp(6) gives indices 0 to 6, seven elements, matching the count of 7 passed
            ' to the write below; each later ReDim follows the same rule.
            ReDim risp(6)
            If Me.cmbDHCP.SelectedIndex <> 0 Then
                risp(0) = 1
            Else
                risp(0) = 0
            End If

            ' Two octets per register, high byte first: 192.168 becomes 192 * 256 + 168 = 49320.
            ' receiveModbus splits them back with \ 256 and Mod 256.
            risp(1) = Me.numIP1.Value * 256 + Me.numIP2.Value
            risp(2) = Me.numIP3.Value * 256 + Me.numIP4.Value
            risp(3) = Me.numMASK1.Value * 256 + Me.numMASK2.Value
            risp(4) = Me.numMASK3.Value * 256 + Me.numMASK4.Value
            risp(5) = Me.numGAT1.Value * 256 + Me.numGAT2.Value
            risp(6) = Me.numGAT3.Value * 256 + Me.numGAT4.Value

            ' Registers 122-128: the DHCP flag, then IP, mask and gateway as two registers each.
            If Me.mRtu.Write_Multiple_Register(122, 7, risp).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 20
            ReDim risp(2)
            ' Registers 129-131 for TCP slot 1: port, timeout, and the address in the high byte
            ' with a low byte of 0 (address 5 gives 1280); receiveModbus reads it back with \ 256.
            risp(0) = Me.numTCPport1.Value
            risp(1) = Me.numTCPtmo1.Value
            risp(2) = Me.numTCPaddr1.Value * 256
            If Me.mRtu.Write_Multiple_Register(129, 3, risp).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' Registers 900-908 repeat the port, timeout, address layout of 129-131 for TCP slots
            ' 2 to 4; the timeout in each slot is taken from numTCPtmo1, and receiveModbus does
            ' not read these timeouts back.
            ReDim risp(8)
            risp(0) = Me.numTCPport2.Value
            risp(1) = Me.numTCPtmo1.Value
            risp(2) = Me.numTCPaddr2.Value * 256
            risp(3) = Me.numTCPport3.Value
            risp(4) = Me.numTCPtmo1.Value
            risp(5) = Me.numTCPaddr3.Value * 256
            risp(6) = Me.numTCPport4.Value
            risp(7) = Me.numTCPtmo1.Value
            risp(8) = Me.numTCPaddr4.Value * 256
            If Me.mRtu.Write_Multiple_Register(900, 9, risp).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 30
            ReDim risp(6)
            ' The register holds the baudTable entry at the combo's index, not the index itself;
            ' findBaud turns it back into an index on read. Parity index goes in the high byte and
            ' stop-bit index in the low byte.
            risp(0) = Me.baudTable(Me.cmb485baud1.SelectedIndex)
            risp(1) = Me.cmb485parity1.SelectedIndex * 256 + Me.cmb485stopBits1.SelectedIndex
            risp(2) = Me.num485tmo1.Value
            risp(3) = Me.baudTable(Me.cmb485baud2.SelectedIndex)
            risp(4) = Me.cmb485parity2.SelectedIndex * 256 + Me.cmb485stopBits2.SelectedIndex
            risp(5) = Me.num485tmo2.Value
            ' Both RS485 addresses share register 138, port 1 in the high byte.
            risp(6) = Me.num485addr1.Value * 256 + Me.num485addr2.Value
            If Me.mRtu.Write_Multiple_Register(132, 7, risp).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 50
            ReDim risp(12)
            ' Registers 100-112: sample time at 100, then analog 1 at 101-106 and analog 2 at
            ' 107-112, each as filter, type, raw scale begin and end, engineering scale begin and
            ' end.
            risp(0) = Me.numAnaTc.Value
            risp(1) = Me.numAna1Filter.Value
            risp(2) = Me.cmbAna1Tipo.SelectedIndex
            risp(3) = Me.numAna1scalaInizio.Value
            risp(4) = Me.numAna1scalaFine.Value
            ' The engineering scale values pass through Int32_To_UnsignedShort before going into a
            ' register; receiveModbus reverses them with getint.
            risp(5) = Int32_To_UnsignedShort(Me.numAna1scalaEngInizio.Value)
            risp(6) = Int32_To_UnsignedShort(Me.numAna1scalaEngFine.Value)

            risp(7) = Me.numAna2Filter.Value
            risp(8) = Me.cmbAna2Tipo.SelectedIndex
            risp(9) = Me.numAna2scalaInizio.Value
            risp(10) = Me.numAna2scalaFine.Value
            risp(11) = Int32_To_UnsignedShort(Me.numAna2scalaEngInizio.Value)
            risp(12) = Int32_To_UnsignedShort(Me.numAna2scalaEngFine.Value)
            If Me.mRtu.Write_Multiple_Register(100, 13, risp).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 60
            ReDim risp(4)
            ' Registers 113-117: the four input filters, then one type shared by all digital
            ' inputs.
            risp(0) = Me.numDig1filter.Value
            risp(1) = Me.numDig2filter.Value
            risp(2) = Me.numDig3filter.Value
            risp(3) = Me.numDig4filter.Value
            risp(4) = Me.cmbDigTipo.SelectedIndex
            If Me.mRtu.Write_Multiple_Register(113, 5, risp).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 80
            ReDim risp(3)
            ' Registers 118-121: fail mode, fail timeout, then the fail state of each output.
            risp(0) = Me.cmbOutFail.SelectedIndex
            risp(1) = Me.numOutFail.Value
            risp(2) = Me.cmbOut1Fail.SelectedIndex
            risp(3) = Me.cmbOut2Fail.SelectedIndex
            If Me.mRtu.Write_Multiple_Register(118, 4, risp).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' Nine elements are allocated but the count of 1 sends only risp(0) to register 950.
            ReDim risp(8)
            risp(0) = Me.numWebSrvPort.Value
            If Me.mRtu.Write_Multiple_Register(950, 1, risp).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' The MAC block is written only when chkMAC is checked: command 2 at register 1000
            ' followed by three password registers and three MAC registers at 1001-1006.
            If Me.chkMAC.Checked Then
                ' The password is taken as UTF-8 bytes, zero-padded to six when shorter; bytes
                ' past the sixth are not sent. "ab" gives 97, 98, 0, 0, 0, 0, so registers 24930,
                ' 0, 0.
                buff = System.Text.Encoding.UTF8.GetBytes(Me.txtMACpsw.Text)
                If buff.Length < 6 Then ReDim Preserve buff(5)
                ReDim risp(6)

                risp(0) = 2
                risp(1) = buff(0) * 256 + buff(1)
                risp(2) = buff(2) * 256 + buff(3)
                risp(3) = buff(4) * 256 + buff(5)
                risp(4) = Me.numMAC1.Value * 256 + Me.numMAC2.Value
                risp(5) = Me.numMAC3.Value * 256 + Me.numMAC4.Value
                risp(6) = Me.numMAC5.Value * 256 + Me.numMAC6.Value
                If Me.mRtu.Write_Multiple_Register(1000, 7, risp).Length = 0 Then
                    sendModbusError(Nothing, sh)
                    Return False
                End If
            End If
            ' After all blocks, commands 1 and then 5 are written to register 1000 in this order,
            ' each checked like a block.
            If Me.mRtu.Write_Single_Register(1000, 1).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            If Me.mRtu.Write_Single_Register(1000, 5).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' A failure to close is ignored so that a send whose writes all succeeded still
            ' reports success.
            Try
                mCom.Serial_Close()
            Catch ex As Exception

            End Try
            pBar1.Value = 100
            If sh = True Then
                Me.visualizzaMsg(My.Resources.SendOk)
            End If
            Return True
        Catch ex As Exception
            sendModbusError(ex, sh)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Puts the module in its boot loader with command 3 at register 1000. On success it returns
    ''' True and leaves the port open for TimerDwn. On an empty reply or an exception, fineUpdate
    ''' stops the timer and closes the port, FwErr is shown when sh is True, and it returns False.
    ''' </summary>
    Public Function sendModbusToBL(Optional ByVal sh As Boolean = True) As Boolean
        ' Stays Nothing when the write returned an empty reply, so the error message then has no
        ' exception attached.
        Dim errore As Exception = Nothing
        Try
            apriPorta()
            ' The port stays open for the blocks TimerDwn sends.
            If Me.mRtu.Write_Single_Register(1000, 3).Length <> 0 Then Return True
        Catch ex As Exception
            errore = ex
        End Try
        fineUpdate()
        If sh = True Then
            Me.visualizzaMsgErrore(My.Resources.FwErr, errore)
        End If
        Return False
    End Function

    ''' <summary>
    ''' Ends the firmware update: TimerDwn stops and the port closes; close errors are ignored.
    ''' </summary>
    Private Sub fineUpdate()
        ' Stopping the timer before closing the port means no further block is sent on a closed
        ' port.
        Me.TimerDwn.Stop()
        uploadFirmware = False
        Try
            If mCom.Serial_isOpen = True Then mCom.Serial_Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The port is chosen by hand: a module in its boot loader does not answer the search. Code and
    ''' firmware version stay empty when registers 0-1 do not answer.
    ''' </summary>
    Private Sub btnUpdateFirmware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateFirmware.Click
        ' A manual port dialog placed from this form's position and size; cancelling leaves the
        ' port and page unchanged.
        Dim f As New frmRicercaMan(Me.Location, New Point(Me.Width, Me.Height))
        If f.ShowDialog <> Windows.Forms.DialogResult.OK Then Return
        ' A one-element list with index 0 makes the chosen port the one apriPorta and leggiCodice
        ' open.
        ricautComs = {f.getCom}
        ricautIndCom = 0
        vaiA(statoFirmware)
        ' risp(0) is the module code and risp(1) the firmware version.
        Dim risp() As Integer = leggiCodice()
        txtFwCode.Text = If(risp.Length <> 0, risp(0).ToString, "")
        txtFWVersion.Text = If(risp.Length <> 0, risp(1).ToString, "")
    End Sub

    ''' <summary>
    ''' The whole file is read into memory and the send position reset; cancelling keeps any file
    ''' chosen before.
    ''' </summary>
    Private Sub btnSelectFWUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectFWUpdate.Click
        Dim f As New OpenFileDialog
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            firmwareUpdate = File.ReadAllBytes(f.FileName)
            firmwareUpdateIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The boot loader starts a new image on command 3, so the update always begins at byte 0.
    ''' </summary>
    Private Sub btnSendUpdateFw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendUpdateFw.Click
        ' firmwareUpdate stays Nothing until a file has been chosen.
        If firmwareUpdate Is Nothing Then
            visualizzaMsg(My.Resources.FwNessunFile)
            Return
        End If
        If sendModbusToBL() = True Then
            firmwareUpdateIndex = 0
            ' The bar counts bytes, so its value can be set straight from firmwareUpdateIndex
            ' after each block.
            barUpdate.Maximum = firmwareUpdate.Length
            barUpdate.Value = 0
            uploadFirmware = True
            Me.TimerDwn.Start()
        End If
    End Sub

    ''' <summary>
    ''' One block a tick at register 2000: up to 32 registers of two bytes, high byte first; an odd
    ''' last byte gets a 0 as low byte. After the last block, command 5 ends the update.
    ''' </summary>
    Private Sub TimerDwn_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDwn.Tick
        ' Up to 64 bytes per tick, packed into (n + 1) \ 2 registers. A 70-byte file goes as 64
        ' bytes in 32 registers, then 6 bytes in 3 registers, and the third tick finds the index
        ' at 70 and sends command 5. With n = 5, risp has 3 elements and the fifth byte is the
        ' high byte of risp(2).
        If firmwareUpdateIndex < firmwareUpdate.Length Then
            Dim n As Integer = Min(64, firmwareUpdate.Length - firmwareUpdateIndex)
            Dim risp((n + 1) \ 2 - 1) As Integer
            For i As Integer = 0 To n - 1
                ' Even offsets go in the high byte, odd ones in the low byte; += is enough because
                ' a new Integer array starts at zero.
                risp(i \ 2) += firmwareUpdate(firmwareUpdateIndex + i) * If(i Mod 2 = 0, 256, 1)
            Next
            ' A failed block ends the update without sending command 5.
            If Me.mRtu.Write_Multiple_Register(2000, risp.Length, risp).Length = 0 Then
                fineUpdate()
                Me.visualizzaMsgErrore(My.Resources.FwErr, Nothing)
                Return
            End If
            ' The position moves only after a block got a reply, so the bar shows bytes
            ' acknowledged.
            firmwareUpdateIndex += n
            barUpdate.Value = firmwareUpdateIndex
            Return
        End If
        ' The reply is tested before fineUpdate closes the port; the message then depends on it.
        Dim ok As Boolean = Me.mRtu.Write_Single_Register(1000, 5).Length <> 0
        fineUpdate()
        If ok Then
            Me.visualizzaMsg(My.Resources.FwOk)
        Else
            Me.visualizzaMsgErrore(My.Resources.FwErr, Nothing)
        End If
    End Sub

    Private Sub stopUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopUpdate.Click
        ' No command is sent to the module here; only the timer and the port are stopped.
        fineUpdate()
        Me.visualizzaMsg(My.Resources.FwFermato)
    End Sub

    ''' <summary>
    ''' Word-swapped float: register ind is the high word and ind + 1 the low word, each high byte
    ''' first, arranged for BitConverter on a little-endian machine. 1.0 arrives as 16256, 0
    ''' (0x3F80, 0x0000). An empty reply gives 0.
    ''' </summary>
    Private Function getFloatSwp(ByRef reply() As Integer, ByVal ind As Integer) As Single
        Dim b(3) As Byte
        If reply.Length <> 0 Then
            b(1) = reply(ind + 1) \ 256
            b(0) = reply(ind + 1) Mod 256
            b(3) = reply(ind + 0) \ 256
            b(2) = reply(ind + 0) Mod 256
            Return BitConverter.ToSingle(b, 0)
        Else
            Return 0
        End If

    End Function
    ''' <summary>
    ''' The opposite word order to getFloatSwp: register ind is the low word and ind + 1 the high
    ''' word.
    ''' </summary>
    Private Function getFloat(ByRef reply() As Integer, ByVal ind As Integer) As Single
        Dim b(3) As Byte
        If reply.Length <> 0 Then
            b(3) = reply(ind + 1) \ 256
            b(2) = reply(ind + 1) Mod 256
            b(1) = reply(ind + 0) \ 256
            b(0) = reply(ind + 0) Mod 256
            Return BitConverter.ToSingle(b, 0)
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' The inverse of getFloatSwp on a little-endian machine: 1.0 gives bytes 00 00 80 3F, so
    ''' reply(ind) = 0x3F * 256 + 0x80 = 16256 and reply(ind + 1) = 0.
    ''' </summary>
    Private Sub setFloat(ByRef reply() As Integer, ByVal ind As Integer, ByVal s As Single)
        Dim b() As Byte = BitConverter.GetBytes(s)
        reply(ind + 1) = b(1) * 256 + b(0)
        reply(ind + 0) = b(3) * 256 + b(2)
    End Sub
    ''' <summary>
    ''' Closes the port if open, ignoring close errors, and shows SendErr only when sh is True; ex
    ''' is Nothing when the failure was an empty reply.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As System.Exception, ByVal sh As Boolean)
        Try
            If mCom.Serial_isOpen = True Then mCom.Serial_Close()
        Catch ex1 As Exception

        End Try
        If sh = True Then
            Me.visualizzaMsgErrore(My.Resources.SendErr, ex)
        End If
    End Sub
    ''' <summary>
    ''' The read runs on the UI thread; both load buttons are disabled and enablePortCheck cleared
    ''' for its length. Whatever the result the wizard moves on, to statoLetto on success or
    ''' statoNonLetto with the not-connected status on failure.
    ''' </summary>
    Private Sub btnLoadStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click
        Me.btnLoadFile.Enabled = False
        Me.btnLoadStrum.Enabled = False
        Me.pBar2.Value = 0
        Me.pBar2.Visible = True
        enablePortCheck = False
        If receiveModbus() = True Then
            stato = statoLetto
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            stato = statoNonLetto
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If
        enablePortCheck = True
        Me.btnLoadFile.Enabled = True
        Me.btnLoadStrum.Enabled = True
        Me.pBar2.Value = 0
        Me.pBar2.Visible = False
    End Sub
    ''' <summary>
    ''' High word first, as the test counters are laid out: {1, 2} gives 65538. The 65536L literal
    ''' makes the product a Long, so a high word of 40000 does not overflow Integer.
    ''' </summary>
    Private Function getUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer) As UInt64
        getUnsignedLong = reply(ind) * 65536L + reply(ind + 1)
    End Function

    ''' <summary>
    ''' Opens the module's port fresh at 38400 8N2, slave 1.
    ''' </summary>
    Private Sub apriPorta()
        ' Closing an open port first lets every operation call this regardless of the state a
        ' previous one left.
        If mCom.Serial_isOpen = True Then
            mCom.Serial_Close()
        End If
        mCom.Serial_Open(Me.ricautComs(ricautIndCom), 38400, Ports.Parity.None, 8, Ports.StopBits.Two, 300, Ports.Handshake.None)
        Me.mRtu.Modbus_setSerial(Me.mCom)
        ' Three retries with a 1000 timeout for normal work, against the single quick try in
        ' leggiCodice.
        mRtu.nRetry = 3
        mRtu.Address = 1
        mRtu.Timeout = 1000
    End Sub

    ''' <summary>
    ''' The module does not answer: the test stops and the wizard goes back to the connection page.
    ''' </summary>
    Private Sub testErrore(ByVal ex As System.Exception)
        ' The timer stops first so no further poll runs on the failed connection.
        Me.TimerTest.Stop()
        Try
            If mCom.Serial_isOpen = True Then mCom.Serial_Close()
        Catch ex1 As Exception

        End Try
        Me.pBarTest.Value = 0
        visualizzaMsgErrore(My.Resources.TestErr, ex)
        txtStato.Text = My.Resources.StNonConnesso
        vaiA(statoNonLetto)
    End Sub

    ''' <summary>
    ''' n registers from ind, two octets a register, high byte first: "192.168.1.100" or
    ''' "02:44:52:00:00:01".
    ''' </summary>
    Private Function ottetti(ByRef reply() As Integer, ByVal ind As Integer, ByVal n As Integer, ByVal sep As String, ByVal fmt As String) As String
        Dim s(2 * n - 1) As String
        For i As Integer = 0 To n - 1
            s(2 * i) = (reply(ind + i) \ 256).ToString(fmt)
            s(2 * i + 1) = (reply(ind + i) Mod 256).ToString(fmt)
        Next
        Return String.Join(sep, s)
    End Function

    ''' <summary>
    ''' Reads the live block 200-238 once a second; bits are shown as 1/0.
    ''' </summary>
    Private Sub TimerTest_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTest.Tick
        ' Block 200-238 by offset: 0 input bits, 1 output bits, 2-3 raw analog, 4-7 engineering
        ' floats, 8 flags, 10-17 counters, 20-27 totalizers, 30-38 IP, mask, gateway and MAC.
        Try
            Me.pBarTest.Value = 10
            Dim risp() As Integer = leggiTest(200, 39)
            ' leggiTest has already stopped the test and reported the failure, so only the return
            ' is left.
            If risp.Length = 0 Then Return
            Dim din() As TextBox = {txtTestDin1, txtTestDin2, txtTestDin3, txtTestDin4}
            Dim cnt() As TextBox = {txtTestCnt1, txtTestCnt2, txtTestCnt3, txtTestCnt4}
            Dim tot() As TextBox = {txtTestTot1, txtTestTot2, txtTestTot3, txtTestTot4}
            For i As Integer = 0 To 3
                ' Bit i of register 200 is input i + 1; counter i sits at offset 10 + 2i and
                ' totalizer i at 20 + 2i, high word first.
                din(i).Text = (risp(0) >> i) And 1
                cnt(i).Text = getUnsignedLong(risp, 10 + 2 * i)
                tot(i).Text = getUnsignedLong(risp, 20 + 2 * i)
            Next
            Me.txtTestOut1.Text = risp(1) And 1
            Me.txtTestOut2.Text = (risp(1) >> 1) And 1
            Me.txtTestAna1.Text = risp(2)
            Me.txtTestAna2.Text = risp(3)
            Me.txtTestAnaEng1.Text = getFloatSwp(risp, 4).ToString("0.00")
            Me.txtTestAnaEng2.Text = getFloatSwp(risp, 6).ToString("0.00")
            Me.txtFlagAin1OverScale.Text = risp(8) And 1
            Me.txtFlagAin1UnderScale.Text = (risp(8) >> 1) And 1
            Me.txtFlagAin2OverScale.Text = (risp(8) >> 2) And 1
            Me.txtFlagAin2UnderScale.Text = (risp(8) >> 3) And 1
            Me.txtFlagOutFail.Text = (risp(8) >> 4) And 1
            Me.txtTestIP.Text = ottetti(risp, 30, 2, ".", "0")
            Me.txtTestMask.Text = ottetti(risp, 32, 2, ".", "0")
            Me.txtTestGat.Text = ottetti(risp, 34, 2, ".", "0")
            Me.txtTestMAC.Text = ottetti(risp, 36, 3, ":", "X2")
            Me.pBarTest.Value = 100
        Catch ex As Exception
            testErrore(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads count registers from addr, then closes the port; a failure stops the test and gives
    ''' an empty array.
    ''' </summary>
    Private Function leggiTest(ByVal addr As Integer, ByVal count As Integer) As Integer()
        ' The port is opened and closed for each call so the next operation finds it free.
        Try
            apriPorta()
            Dim risp() As Integer = mRtu.Read_Holding_Registers(addr, count)
            mCom.Serial_Close()
            If risp.Length <> 0 Then Return risp
            ' An empty reply also ends the test, with no exception to show.
            testErrore(Nothing)
        Catch ex As Exception
            testErrore(ex)
        End Try
        Return {}
    End Function

    ''' <summary>
    ''' Writes count registers from addr with function 16, then closes the port; a failure stops
    ''' the test.
    ''' </summary>
    Private Sub scriviTest(ByVal addr As Integer, ByVal count As Integer, ByVal risp() As Integer)
        ' An empty reply or an exception hands off to testErrore, which closes the port; only
        ' success closes it here.
        Try
            apriPorta()
            If Me.mRtu.Write_Multiple_Register(addr, count, risp).Length = 0 Then
                testErrore(Nothing)
                Return
            End If
            mCom.Serial_Close()
        Catch ex As Exception
            testErrore(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads register 201 and writes it back with the output's bit (OUT1 bit0, OUT2 bit1) inverted.
    ''' </summary>
    Private Sub btnTestOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestOut1.Click, btnTestOut2.Click
        ' A read-modify-write keeps the other output's bit: with register 201 at 3, OUT2 writes 3
        ' Xor 2 = 1. If the read fails nothing is written.
        Dim risp() As Integer = leggiTest(201, 1)
        If risp.Length <> 0 Then scriviTest(201, 1, {risp(0) Xor If(sender Is btnTestOut1, 1, 2)})
    End Sub

    ''' <summary>
    ''' Presets counter N (registers 210 + 2 * (N - 1), high word first) to numTestCntN;
    ''' btnTestTot_Click does the same for totalizer N from register 220.
    ''' </summary>
    Private Sub btnTestCnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestCnt1.Click, btnTestCnt2.Click, btnTestCnt3.Click, btnTestCnt4.Click
        ' n is the 0-based index of the button pressed; the value is split into high and low
        ' words, so 70000 writes {1, 4464} at 210 + 2n.
        Dim n As Integer = Array.IndexOf({btnTestCnt1, btnTestCnt2, btnTestCnt3, btnTestCnt4}, sender)
        Dim v As Long = {numTestCnt1, numTestCnt2, numTestCnt3, numTestCnt4}(n).Value
        scriviTest(210 + 2 * n, 2, {v \ 65536, v Mod 65536})
    End Sub

    ''' <summary>
    ''' Same split as the counters, at 220 + 2n: totalizer 3 gets registers 224-225.
    ''' </summary>
    Private Sub btnTestTot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestTot1.Click, btnTestTot2.Click, btnTestTot3.Click, btnTestTot4.Click
        Dim n As Integer = Array.IndexOf({btnTestTot1, btnTestTot2, btnTestTot3, btnTestTot4}, sender)
        Dim v As Long = {numTestTot1, numTestTot2, numTestTot3, numTestTot4}(n).Value
        scriviTest(220 + 2 * n, 2, {v \ 65536, v Mod 65536})
    End Sub
    ''' <summary>
    ''' Reads the same blocks, in the same order, that sendModbus writes, without the MAC block and
    ''' commands, and fills the controls. A failed read stops there with the controls already filled
    ''' left changed. A value outside a NumericUpDown's range or a combo's items throws, which the
    ''' Catch reports as a read error.
    ''' </summary>
    Private Function receiveModbus() As Boolean
        Try
            apriPorta()
            Dim risp() As Integer = {}
            Me.pBar2.Value = 10
            risp = mRtu.Read_Holding_Registers(122, 7)
            If risp.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Any nonzero register selects index 1, so the combo gets only 0 or 1 from this block;
            ' the analog types, digital type and fail modes below follow the same rule.
            If risp(0) <> 0 Then
                Me.cmbDHCP.SelectedIndex = 1
            Else
                Me.cmbDHCP.SelectedIndex = 0
            End If
            Me.numIP1.Value = risp(1) \ 256
            Me.numIP2.Value = risp(1) Mod 256
            Me.numIP3.Value = risp(2) \ 256
            Me.numIP4.Value = risp(2) Mod 256
            Me.numMASK1.Value = risp(3) \ 256
            Me.numMASK2.Value = risp(3) Mod 256
            Me.numMASK3.Value = risp(4) \ 256
            Me.numMASK4.Value = risp(4) Mod 256
            Me.numGAT1.Value = risp(5) \ 256
            Me.numGAT2.Value = risp(5) Mod 256
            Me.numGAT3.Value = risp(6) \ 256
            Me.numGAT4.Value = risp(6) Mod 256


            Me.pBar2.Value = 40
            risp = mRtu.Read_Holding_Registers(129, 3)
            If risp.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            Me.numTCPport1.Value = risp(0)
            Me.numTCPtmo1.Value = risp(1)
            ' The TCP address is the high byte of register 131; the low byte is dropped.
            Me.numTCPaddr1.Value = risp(2) \ 256
            risp = mRtu.Read_Holding_Registers(900, 9)
            If risp.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            Me.numTCPport2.Value = risp(0)
            ' Offsets 0, 3 and 6 are the ports and 2, 5 and 8 the addresses of slots 2 to 4;
            ' offsets 1, 4 and 7 are skipped.
            Me.numTCPaddr2.Value = risp(2) \ 256
            Me.numTCPport3.Value = risp(3)
            Me.numTCPaddr3.Value = risp(5) \ 256
            Me.numTCPport4.Value = risp(6)
            Me.numTCPaddr4.Value = risp(8) \ 256

            Me.pBar2.Value = 60
            risp = mRtu.Read_Holding_Registers(132, 7)
            If risp.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' findBaud maps the stored rate back to a combo index; the parity and stop-bit indices
            ' come from the high and low bytes.
            Me.cmb485baud1.SelectedIndex = findBaud(risp(0))
            Me.cmb485parity1.SelectedIndex = risp(1) \ 256
            Me.cmb485stopBits1.SelectedIndex = risp(1) Mod 256
            Me.num485tmo1.Value = risp(2)
            Me.cmb485baud2.SelectedIndex = findBaud(risp(3))
            Me.cmb485parity2.SelectedIndex = risp(4) \ 256
            Me.cmb485stopBits2.SelectedIndex = risp(4) Mod 256
            Me.num485tmo2.Value = risp(5)
            Me.num485addr1.Value = risp(6) \ 256
            Me.num485addr2.Value = risp(6) Mod 256


            Me.pBar2.Value = 70
            risp = mRtu.Read_Holding_Registers(100, 13)
            If risp.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            Me.numAnaTc.Value = risp(0)
            Me.numAna1Filter.Value = risp(1)
            If risp(2) <> 0 Then
                Me.cmbAna1Tipo.SelectedIndex = 1
            Else
                Me.cmbAna1Tipo.SelectedIndex = 0
            End If
            'aggiornamento scale
            Me.numAna1scalaInizio.Value = risp(3)
            Me.numAna1scalaFine.Value = risp(4)
            ' getint reverses the Int32_To_UnsignedShort used by sendModbus on the engineering
            ' scale values.
            Me.numAna1scalaEngInizio.Value = getint(risp(5))
            Me.numAna1scalaEngFine.Value = getint(risp(6))

            Me.numAna2Filter.Value = risp(7)
            If risp(8) <> 0 Then
                Me.cmbAna2Tipo.SelectedIndex = 1
            Else
                Me.cmbAna2Tipo.SelectedIndex = 0
            End If
            Me.numAna2scalaInizio.Value = risp(9)
            Me.numAna2scalaFine.Value = risp(10)
            Me.numAna2scalaEngInizio.Value = getint(risp(11))
            Me.numAna2scalaEngFine.Value = getint(risp(12))

            Me.pBar2.Value = 80
            risp = mRtu.Read_Holding_Registers(113, 5)
            If risp.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            Me.numDig1filter.Value = risp(0)
            Me.numDig2filter.Value = risp(1)
            Me.numDig3filter.Value = risp(2)
            Me.numDig4filter.Value = risp(3)
            If risp(4) <> 0 Then
                Me.cmbDigTipo.SelectedIndex = 1
            Else
                Me.cmbDigTipo.SelectedIndex = 0
            End If
            Me.pBar2.Value = 80
            risp = mRtu.Read_Holding_Registers(118, 4)
            If risp.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            If risp(0) <> 0 Then
                Me.cmbOutFail.SelectedIndex = 1
            Else
                Me.cmbOutFail.SelectedIndex = 0
            End If

            Me.numOutFail.Value = risp(1)
            If risp(2) <> 0 Then
                Me.cmbOut1Fail.SelectedIndex = 1
            Else
                Me.cmbOut1Fail.SelectedIndex = 0
            End If
            If risp(3) <> 0 Then
                Me.cmbOut2Fail.SelectedIndex = 1
            Else
                Me.cmbOut2Fail.SelectedIndex = 0
            End If
            risp = mRtu.Read_Holding_Registers(950, 1)
            If risp.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            Me.numWebSrvPort.Value = risp(0)

            Me.pBar2.Value = 100
            ' The port is closed only after the last block was read; the error paths close it
            ' through rcvModbusError.
            mCom.Serial_Close()
            Me.visualizzaMsg(My.Resources.ReadOk)
            Return True
        Catch ex As Exception
            rcvModbusError(ex)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Index of the first baudTable entry equal to v. An unknown value gives 0, so the first rate
    ''' is shown and would be written back on the next send.
    ''' </summary>
    Private Function findBaud(ByVal v As Integer) As Integer
        For i As Integer = 0 To Me.baudTable.Length - 1
            If v = Me.baudTable(i) Then
                Return i
            End If
        Next
        Return 0
    End Function
    ''' <summary>
    ''' Same pattern as sendModbusError, but the ReadErr message is shown every time.
    ''' </summary>
    Private Sub rcvModbusError(ByVal ex As System.Exception)
        Try
            If mCom.Serial_isOpen = True Then mCom.Serial_Close()
        Catch ex1 As Exception

        End Try
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub

    ''' <summary>
    ''' The send runs on the UI thread with both buttons disabled; sendModbus shows its own
    ''' messages, and the page is redrawn whatever the result.
    ''' </summary>
    Private Sub btnSendStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendStrum.Click
        Me.btnChangeCfg.Enabled = False
        Me.btnSendStrum.Enabled = False
        Me.pBar3.Value = 0
        Me.pBar3.Visible = True
        sendModbus(pBar3)
        Me.btnChangeCfg.Enabled = True
        Me.btnSendStrum.Enabled = True
        Me.pBar3.Value = 0
        Me.pBar3.Visible = False
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Sends the settings just walked through; sendModbus shows its own success or error message.
    ''' </summary>
    Private Sub Btn_InviaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_InviaCfg.Click
        Me.pBar1.Value = 0
        sendModbus(pBar1)
    End Sub


    Private Sub btnChangeCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeCfg.Click
        ' The module type picks the first settings page: statoSuzReset for moduloZ4DI2AI2DO,
        ' statoSuzGen for any other; initMac runs before the page is shown.
        If moduloTipo = moduloZ4DI2AI2DO Then
            stato = statoSuzReset
        Else
            stato = statoSuzGen
        End If
        initMac()
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
    End Sub

    Private Sub Procedura_guidata_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Declining the confirmation cancels the close and keeps the form open.
        If Me.visualizzaConfermaMsg(My.Resources.FinePrg) = False Then
            e.Cancel = True
        End If

    End Sub

    Public Sub New()
        ' The INI file sits under the user's documents folder in two fixed subfolders; its general
        ' section holds the language, work folder and update settings.
        inifile = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        inifile = Path.Combine(inifile, "Dratefen")
        inifile = Path.Combine(inifile, "Easy_ZE")
        inifile = Path.Combine(inifile, "Easy_ZE.ini")
        Try
            ' Culture is set before InitializeComponent so the form's localized resources load in
            ' the chosen language; a missing or unknown language falls back to "en".
            cult = INI_LEGGI(inifile, sezGenerale, keyLang, "en")
            Thread.CurrentThread.CurrentCulture = CultureInfo.CreateSpecificCulture(cult)
            Thread.CurrentThread.CurrentUICulture = CultureInfo.CreateSpecificCulture(cult)
        Catch ex As Exception
            cult = "en"
            Thread.CurrentThread.CurrentCulture = CultureInfo.CreateSpecificCulture(cult)
            Thread.CurrentThread.CurrentUICulture = CultureInfo.CreateSpecificCulture(cult)
        End Try
        InitializeComponent()
        ' Double buffering with all painting in WM_PAINT keeps the wizard pages from flickering
        ' when redrawn.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.EnableNotifyMessage Or ControlStyles.OptimizedDoubleBuffer, True)
        Me.UpdateStyles()
    End Sub

    ''' <summary>
    ''' stato holds one of the constants below; nuovaTab and vaiA use it to pick the page. The
    ''' values do not follow page order: statoLetto is 9.
    ''' </summary>
    Public tabs(-1) As TabPage, stato As Integer = 0
    Const statoInizio As Integer = 0
    Const statoNonLetto As Integer = 1
    Const statoLetto As Integer = 9
    Const statoSuzGen As Integer = 3
    Const statoSuzReset As Integer = 5
    Const statoSuzFine As Integer = 6
    Const statoRicComAut As Integer = 7
    Const statoPidAuto As Integer = 8
    Const statoSelModulo As Integer = 2
    Const statoNuovaModifica As Integer = 4
    Const statoCarica As Integer = 10
    Const statoTest As Integer = 11
    Const statoFirmware As Integer = 12


#Region "chiave INI file"

    ''' <summary>
    ''' The section and key strings of the configuration file written by btnSaveCfgFile_Click.
    ''' Renaming a key makes files saved earlier miss that field, which then keeps the control's
    ''' value on load.
    ''' </summary>
    Private sezMain As String = "CONFIGURATION"
    'ip addr
    Private KeyDHCP As String = "DHCP"
    Private KeyIP1 As String = "IP ADDR 1"
    Private KeyIP2 As String = "IP ADDR 2"
    Private KeyIP3 As String = "IP ADDR 3"
    Private KeyIP4 As String = "IP ADDR 4"
    'ip mask
    Private KeyMASK1 As String = "IP MASK 1"
    Private KeyMASK2 As String = "IP MASK 2"
    Private KeyMASK3 As String = "IP MASK 3"
    Private KeyMASK4 As String = "IP MASK 4"
    'ip gateway
    Private KeyGAT1 As String = "IP GATEWAY 1"
    Private KeyGAT2 As String = "IP GATEWAY 2"
    Private KeyGAT3 As String = "IP GATEWAY 3"
    Private KeyGAT4 As String = "IP GATEWAY 4"

    'ethernet
    Private KeyTCP1port As String = "TCP1 PORT"
    Private KeyTCP2port As String = "TCP2 PORT"
    Private KeyTCP3port As String = "TCP3 PORT"
    Private KeyTCP4port As String = "TCP4 PORT"
    Private KeyTCP5port As String = "TCP5 PORT"
    Private KeyTCP6port As String = "TCP6 PORT"
    Private KeyTCP7port As String = "TCP7 PORT"
    Private KeyTCP8port As String = "TCP8 PORT"
    Private KeyTCP1tmo As String = "TCP1 TMO"
    Private KeyTCP1addr As String = "TCP1 ADDR"
    Private KeyTCP2addr As String = "TCP2 ADDR"
    Private KeyTCP3addr As String = "TCP3 ADDR"
    Private KeyTCP4addr As String = "TCP4 ADDR"
    Private KeyTCP5addr As String = "TCP5 ADDR"
    Private KeyTCP6addr As String = "TCP6 ADDR"
    Private KeyTCP7addr As String = "TCP7 ADDR"
    Private KeyTCP8addr As String = "TCP8 ADDR"

    Private KeyTCP1mode As String = "TCP1 MODE"

    'ethernet mac
    Const KeyMAC1 As String = "MAC address 1"
    Const KeyMAC2 As String = "MAC address 2"
    Const KeyMAC3 As String = "MAC address 3"
    Const KeyMAC4 As String = "MAC address 4"
    Const KeyMAC5 As String = "MAC address 5"
    Const KeyMAC6 As String = "MAC address 6"
    'comunicazione
    Private Key4851baud As String = "RS485-1 BAUD"
    Private Key4851parity As String = "RS485-1 PARITY"
    Private Key4851stopBits As String = "RS485-1 STOP BITS"
    Private Key4851tmo As String = "RS485-1 TMO"
    Private Key4851addr As String = "RS485-1 ADDR"
    Private Key4852baud As String = "RS485-2 BAUD"
    Private Key4852parity As String = "RS485-2 PARITY"
    Private Key4852stopBits As String = "RS485-2 STOP BITS"
    Private Key4852tmo As String = "RS485-2 TMO"
    Private Key4852addr As String = "RS485-2 ADDR"
    'analogici

    Private KeyAnaTc As String = "ANALOG SAMPLE TIME"
    'analogico 1
    Private KeyAna1Tipo As String = "ANALOG1 TYPE"
    Private KeyAna1scalaInizio As String = "ANALOG1 SCALE BEGIN"
    Private KeyAna1scalaFine As String = "ANALOG1 SCALE END"
    Private KeyAna1scalaEngInizio As String = "ANALOG1 SCALE ENG BEGIN"
    Private KeyAna1scalaEngFine As String = "ANALOG1 SCALE ENG END"
    Private KeyAna1filter As String = "ANALOG1 FILTER"
    'analogico 2
    Private KeyAna2Tipo As String = "ANALOG2 TYPE"
    Private KeyAna2scalaInizio As String = "ANALOG2 SCALE BEGIN"
    Private KeyAna2scalaFine As String = "ANALOG2 SCALE END"
    Private KeyAna2scalaEngInizio As String = "ANALOG2 SCALE ENG BEGIN"
    Private KeyAna2scalaEngFine As String = "ANALOG2 SCALE ENG END"
    Private KeyAna2filter As String = "ANALOG2 FILTER"
    'digitali
    Private KeyDigTipo As String = "DIGITAL INPUT TYPE"
    Private KeyDig1filter As String = "DIGITAL INPUT1 FILTER"
    Private KeyDig2filter As String = "DIGITAL INPUT2 FILTER"
    Private KeyDig3filter As String = "DIGITAL INPUT3 FILTER"
    Private KeyDig4filter As String = "DIGITAL INPUT4 FILTER"
    Private KeyOutFail As String = "DIGITAL OUTPUT FAIL"
    Private KeyOutFailTmo As String = "DIGITAL OUTPUT TIMEOUT FAIL"
    Private KeyOut1Fail As String = "DIGITAL OUTPUT1 FAIL STATE"
    Private KeyOut2Fail As String = "DIGITAL OUTPUT2 FAIL STATE"
    'web server
    Private KeyWebSrvPort As String = "WEBSRV PORT"
#End Region

    ''' <summary>
    ''' The keys of the configuration file and their controls, in the order they are loaded: an
    ''' analog type comes before its scale, whose maximum it sets. KeyTCP1mode has no control.
    ''' </summary>
    Private Function campiCfg() As Dictionary(Of String, Control)
        ' Each key maps to one control; a key listed twice would make the dictionary initializer
        ' throw ArgumentException.
        Return New Dictionary(Of String, Control) From {
            {KeyDHCP, cmbDHCP}, {KeyIP1, numIP1}, {KeyIP2, numIP2}, {KeyIP3, numIP3}, {KeyIP4, numIP4},
            {KeyMASK1, numMASK1}, {KeyMASK2, numMASK2}, {KeyMASK3, numMASK3}, {KeyMASK4, numMASK4},
            {KeyGAT1, numGAT1}, {KeyGAT2, numGAT2}, {KeyGAT3, numGAT3}, {KeyGAT4, numGAT4},
            {KeyTCP1port, numTCPport1}, {KeyTCP2port, numTCPport2}, {KeyTCP3port, numTCPport3}, {KeyTCP4port, numTCPport4},
            {KeyTCP5port, numTCPport5}, {KeyTCP6port, numTCPport6}, {KeyTCP7port, numTCPport7}, {KeyTCP8port, numTCPport8},
            {KeyTCP1tmo, numTCPtmo1}, {KeyTCP1addr, numTCPaddr1}, {KeyTCP2addr, numTCPaddr2}, {KeyTCP3addr, numTCPaddr3},
            {KeyTCP4addr, numTCPaddr4}, {KeyTCP5addr, numTCPaddr5}, {KeyTCP6addr, numTCPaddr6}, {KeyTCP7addr, numTCPaddr7},
            {KeyTCP8addr, numTCPaddr8}, {KeyMAC1, numMAC1}, {KeyMAC2, numMAC2}, {KeyMAC3, numMAC3}, {KeyMAC4, numMAC4},
            {KeyMAC5, numMAC5}, {KeyMAC6, numMAC6}, {Key4851baud, cmb485baud1}, {Key4851parity, cmb485parity1},
            {Key4851stopBits, cmb485stopBits1}, {Key4851tmo, num485tmo1}, {Key4851addr, num485addr1},
            {Key4852baud, cmb485baud2}, {Key4852parity, cmb485parity2}, {Key4852stopBits, cmb485stopBits2},
            {Key4852tmo, num485tmo2}, {Key4852addr, num485addr2}, {KeyAnaTc, numAnaTc},
            {KeyAna1Tipo, cmbAna1Tipo}, {KeyAna1scalaInizio, numAna1scalaInizio}, {KeyAna1scalaFine, numAna1scalaFine},
            {KeyAna1scalaEngInizio, numAna1scalaEngInizio}, {KeyAna1scalaEngFine, numAna1scalaEngFine}, {KeyAna1filter, numAna1Filter},
            {KeyAna2Tipo, cmbAna2Tipo}, {KeyAna2scalaInizio, numAna2scalaInizio}, {KeyAna2scalaFine, numAna2scalaFine},
            {KeyAna2scalaEngInizio, numAna2scalaEngInizio}, {KeyAna2scalaEngFine, numAna2scalaEngFine}, {KeyAna2filter, numAna2Filter},
            {KeyDigTipo, cmbDigTipo}, {KeyDig1filter, numDig1filter}, {KeyDig2filter, numDig2filter}, {KeyDig3filter, numDig3filter},
            {KeyDig4filter, numDig4filter}, {KeyOutFail, cmbOutFail}, {KeyOutFailTmo, numOutFail}, {KeyOut1Fail, cmbOut1Fail},
            {KeyOut2Fail, cmbOut2Fail}, {KeyWebSrvPort, numWebSrvPort}}
    End Function

    ''' <summary>
    ''' Numeric fields as integers, combo boxes as their SelectedIndex.
    ''' </summary>
    Private Function valoreCfg(ByVal c As Object) As Integer
        ' Late-bound on Object; a NumericUpDown's Decimal value is converted to Integer, so only
        ' whole values keep their exact value.
        Return If(TypeOf c Is ComboBox, c.SelectedIndex, c.Value)
    End Function

    Private Sub btnSaveCfgFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCfgFile.Click
        Dim f As New SaveFileDialog With {.Filter = My.Resources.FiltroIni}
        If f.ShowDialog <> Windows.Forms.DialogResult.OK Then Return
        For Each c As KeyValuePair(Of String, Control) In campiCfg()
            ' One key per control under sezMain, all stored as integers, in campiCfg's order.
            INI_SCRIVI(f.FileName, sezMain, c.Key, valoreCfg(c.Value))
        Next
    End Sub

    ''' <summary>
    ''' A missing key keeps the control's value. The first value that does not fit its control is
    ''' reported and ends the load on this page, leaving the controls already filled changed.
    ''' </summary>
    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Dim f As New OpenFileDialog With {.Filter = My.Resources.FiltroIni}
        If f.ShowDialog <> Windows.Forms.DialogResult.OK Then Return
        For Each c As KeyValuePair(Of String, Control) In campiCfg()
            Try
                ' The control's current value is the default, which is how a missing key leaves it
                ' unchanged.
                Dim v As Integer = INI_LEGGI(f.FileName, sezMain, c.Key, valoreCfg(c.Value))
                ' A combo index or number out of the control's range throws and is caught below.
                If TypeOf c.Value Is ComboBox Then CType(c.Value, ComboBox).SelectedIndex = v Else CType(c.Value, NumericUpDown).Value = v
            Catch ex As Exception
                visualizzaMsgErrore(String.Format(My.Resources.FileCfgErr, c.Key), ex)
                Return
            End Try
        Next
        ' Reached only when every key loaded; the settings are then treated as read and shown.
        stato = statoLetto : nuovaTab()
    End Sub
    Private wkdir As String = ""

    Private offline As Boolean = False

#Region "Menu Tools"

#End Region

    Private Sub CartellaLavoroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The dialog opens at the stored folder; cancelling leaves the INI unchanged.
        wkdir = INI_LEGGI(inifile, sezGenerale, keyWkDir, "")

        Dim f As New FolderBrowserDialog
        f.Description = My.Resources.WorkDir
        f.SelectedPath = wkdir
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            wkdir = f.SelectedPath
            INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
        End If

    End Sub

    Private Sub btnStopRicAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        ' Also called by TimerRA_Tick when no port answered, to end the search on the
        ' not-connected page.
        Me.TimerRA.Stop()
        stato = statoNonLetto
        txtStato.Text = My.Resources.StNonConnesso
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    Private Sub btnRicercaAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaAut.Click
        ' The port list comes from mCom.Get_Serial; with no ports, the first tick reports no
        ' module found.
        ricautComs = mCom.Get_Serial
        ricautIndCom = 0
        pBarRicercaAut.Maximum = ricautComs.Length + 1
        pBarRicercaAut.Value = 0
        stato = statoRicComAut
        nuovaTab()
        Me.TimerRA.Start()
    End Sub

    ''' <summary>
    ''' Module code and firmware version (registers 0-1) on ricautComs(ricautIndCom), one quick try;
    ''' empty when nothing answers there.
    ''' </summary>
    Private Function leggiCodice() As Integer()
        Dim risp() As Integer = {}
        Try
            ' Opens without apriPorta's close-first step; any exception is swallowed and gives the
            ' empty array.
            mCom.Serial_Open(ricautComs(ricautIndCom), 38400, Ports.Parity.None, 8, Ports.StopBits.Two, 300, Ports.Handshake.None)
            Me.mRtu.Modbus_setSerial(Me.mCom)
            ' One retry and a 300 timeout, so a silent port is passed over quickly during the
            ' search.
            mRtu.nRetry = 1
            mRtu.Address = 1
            mRtu.Timeout = 300
            risp = mRtu.Read_Holding_Registers(0, 2)
            mCom.Serial_Close()
        Catch ex As Exception
        End Try
        Return risp
    End Function

    ''' <summary>
    ''' Tries one port a tick: the first that answers registers 0-1 (module code, firmware version) is
    ''' the module's.
    ''' </summary>
    Private Sub TimerRA_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRA.Tick
        ' The timer stops at once so a slow read cannot overlap the next tick; it restarts only to
        ' try the next port.
        Me.TimerRA.Stop()
        If ricautIndCom >= ricautComs.Length Then
            visualizzaMsg(My.Resources.NessunModulo)
            btnStopRicAut_Click(sender, e)
            Return
        End If
        pBarRicercaAut.Value = ricautIndCom + 1
        Dim risp() As Integer = leggiCodice()
        If risp.Length = 0 Then
            ricautIndCom += 1
            Me.TimerRA.Start()
            Return
        End If
        ' risp(1) is kept as fw, the module's firmware version.
        fw = risp(1)
        txtStato.Text = String.Format(My.Resources.StConnesso, ricautComs(ricautIndCom))
        ' In test mode the live poll starts at once; otherwise the wizard goes to the
        ' new-or-modify page.
        If mode = modoTest Then
            stato = statoTest
            Me.TimerTest.Start()
        Else
            stato = statoNuovaModifica
        End If
        nuovaTab()
    End Sub

    ''' <summary>
    ''' The values the RS485 baud registers hold, in combo order: combo index i stands for
    ''' baudTable(i), so the combo items must follow this order.
    ''' </summary>
    Private baudTable() As Integer = {120, 240, 480, 960, 1920, 3840, 5760, 11520}
    Private cmbFunzEnabled As Boolean = True
    ''' <summary>
    ''' Cleared by btnLoadStrum_Click for the length of a read.
    ''' </summary>
    Private enablePortCheck As Boolean = True
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub
    ''' <summary>
    ''' Both timers are stopped before the state is reset, so no tick can move the wizard after it
    ''' returns to the start page.
    ''' </summary>
    Private Sub ButtonHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Me.TimerRA.Stop()
        Me.TimerTest.Stop()

        stato = statoInizio
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = False
        btnIndietro.Enabled = False
        nuovaTab()
    End Sub

    Private Function convertVersionDratefen(ByVal s As String) As Version
        ' Skips the first character and takes the next three as single digits: "v123" gives
        ' 1.2.3.0. A shorter string or a non-digit throws, and checkVersione reports it.
        Return New Version(CInt(s.Substring(1, 1)), CInt(s.Substring(2, 1)), CInt(s.Substring(3, 1)), 0)
    End Function

    ''' <summary>
    ''' Reads an XML file whose path and root element name come from the INI; within that root, the
    ''' text of the last "version" and "url" elements wins. If the running assembly's version is
    ''' lower, the user is offered the url; otherwise the up-to-date message is shown.
    ''' </summary>
    Private Sub checkVersione()
        Dim ret As Version = Nothing, uri As String = "", xmlTR As XmlTextReader = Nothing
        Try
            Dim pth As String = INI_LEGGI(Me.inifile, sezGenerale, keyUpdate, "")
            xmlTR = New XmlTextReader(pth)
            ' DTDs are refused, so the update file cannot pull in external definitions.
            xmlTR.DtdProcessing = DtdProcessing.Prohibit
            xmlTR.MoveToContent()
            Dim n As String = ""
            ' With a different root element ret stays Nothing; Version.CompareTo(Nothing) returns
            ' 1, so the up-to-date message is shown.
            If xmlTR.NodeType = XmlNodeType.Element And xmlTR.Name = INI_LEGGI(inifile, sezGenerale, keyUpdateName, "") Then
                Do While xmlTR.Read()
                    If xmlTR.NodeType = XmlNodeType.Element Then
                        n = xmlTR.Name
                    ElseIf xmlTR.NodeType = XmlNodeType.Text And xmlTR.HasValue Then
                        If n = "version" Then
                            ret = convertVersionDratefen(xmlTR.Value)
                        ElseIf n = "url" Then
                            uri = xmlTR.Value
                        End If
                    End If
                Loop
            End If
            xmlTR.Close()
            If (Reflection.Assembly.GetExecutingAssembly.GetName.Version.CompareTo(ret) < 0) Then
                If Me.visualizzaConfermaMsg(My.Resources.nuovaVersione) Then
                    ' Process.Start hands the url to the shell, which opens it with the default
                    ' handler.
                    System.Diagnostics.Process.Start(uri)
                End If
            Else
                Me.visualizzaMsg(My.Resources.versioneAggiornata)
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        Finally
            ' Runs after an exception too, so the reader is closed on every path.
            If xmlTR IsNot Nothing Then xmlTR.Close()
        End Try
    End Sub
End Class
