' Shows the connected driver's axis name, serial and model, plus the motor's serial and model, all
' read from grob_serial.StsSerial. The user can edit these and write the name and serial back with
' a DRSERWR command. Load fills the fields only when FlgINF is 1. Otherwise every field shows a
' placeholder and OK stays disabled. All captions come from grob_str, offset by Lang_Offset.
Option Strict On
Option Explicit On

Public Class DrName
    Inherits System.Windows.Forms.Form

    Private Const ADD_NAMEAXIS As System.UInt16 = &H7A28
    Private Const ADD_NAMESERIAL As System.UInt16 = &H202D

    Private Sub FrmDrName_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call InitStrDrName()
        TxtAxisName.Enabled = False
        TxtSerial.Enabled = False
        ' Only a FlgINF of 1 makes the axis name editable; any other value leaves both text boxes
        ' disabled as set above.
        If (grob_serial.StsSerial.FlgINF = 1) Then
            TxtAxisName.Enabled = True
            BtnOK.Enabled = True
            TxtAxisName.Text = grob_serial.StsSerial.NameDriver
            TxtSerial.Text = grob_serial.StsSerial.SerialDriver
            LblDrvModel.Text = grob_str.GetStr("InfDriver", grob_serial.StsSerial.CodeDriver)
            ' When CodeMotor is 200, the model label shows the motor serial string and the serial
            ' label shows a dash, instead of a model looked up by code.
            If (grob_serial.StsSerial.CodeMotor = 200) Then
                LblMotorSerial.Text = "-"
                LblMotorModel.Text = grob_serial.StsSerial.SerialMotor
            Else
                LblMotorSerial.Text = grob_serial.StsSerial.SerialMotor
                LblMotorModel.Text = grob_str.GetStr("InfMotor", grob_serial.StsSerial.CodeMotor)
            End If

            ' The serial box becomes editable only for a super user.
            If FlgSuperUser Then TxtSerial.Enabled = FlgSuperUser
        Else
            BtnOK.Enabled = False
            ' Index 3 plus Lang_Offset is the placeholder put into every field when no info is
            ' available.
            TxtAxisName.Text = grob_str.GetStr("DrNameStr", 3 + Lang_Offset)
            TxtSerial.Text = grob_str.GetStr("DrNameStr", 3 + Lang_Offset)
            LblDrvModel.Text = grob_str.GetStr("DrNameStr", 3 + Lang_Offset)
            LblMotorModel.Text = grob_str.GetStr("DrNameStr", 3 + Lang_Offset)
            LblMotorSerial.Text = grob_str.GetStr("DrNameStr", 3 + Lang_Offset)
        End If

        BtnCancel.Enabled = True
        If TxtAxisName.Enabled = True Then
            TxtAxisName.Focus()
        End If
    End Sub
    Private Sub InitStrDrName()
        Me.Text = grob_str.GetStr("DrNameStr", 0 + Lang_Offset)
        LblNameAxis.Text = grob_str.GetStr("DrNameStr", 1 + Lang_Offset)
        LblNameSerial.Text = grob_str.GetStr("DrNameStr", 2 + Lang_Offset)

        LblNameDriver.Text = grob_str.GetStr("DrNameStr", 4 + Lang_Offset)
        LblNameMotor.Text = grob_str.GetStr("DrNameStr", 5 + Lang_Offset)

        BtnOK.Text = grob_str.GetStr("BtnOK", 0 + Lang_Offset)
        BtnCancel.Text = grob_str.GetStr("BtnCancel", 0 + Lang_Offset)
    End Sub
    Private Sub FrmDrName_FormClosing(ByVal eventSender As Object, ByVal eventArgs As FormClosingEventArgs) Handles Me.FormClosing
        Dim UnloadMode As CloseReason = eventArgs.CloseReason

    End Sub
    Private Sub BtnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub
    Private Sub BtnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnOK.Click
        'キーボードのShiftキーが押されているか調べる
        Dim ser As String = TxtSerial.Text
        Dim nam As String = TxtAxisName.Text
        ' Empty fields become "blank" so the command never has an empty field between semicolons.
        If (ser = "") Then ser = "blank"
        If (nam = "") Then nam = "blank"
        '↓暫定対処
        If (Control.ModifierKeys And (Keys.Shift Or Keys.Control Or Keys.Alt)) = (Keys.Shift Or Keys.Control Or Keys.Alt) Then
            Call FrmMprm.EncodeMotorModelString(ser)
            Me.Close()
            Exit Sub
        End If
        '↑暫定対処

        Send_Cmd("DRSERWR;" + ser + ";" + nam)
        Me.Close()
    End Sub
End Class
