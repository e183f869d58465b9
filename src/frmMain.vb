' Main window that opens the counter device chosen in the ID dialog, gives channels 1 to 3 to its
' three counter panels, and refuses to close while any panel is measuring. Load must open the
' device successfully before the panels are initialised. Closing releases the device before
' disposing the panels.
Option Explicit On

Public Class frmMain

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Dim flg As Boolean = False

        ' Closing is allowed only when none of the three panels reports IsMeasure. Otherwise the
        ' user is told to stop first and the close is cancelled.
        If CounterControl1.IsMeasure = False AndAlso _
            CounterControl2.IsMeasure = False AndAlso _
            CounterControl3.IsMeasure = False Then

            flg = True

        End If

        If flg = True Then

            Dim YesOrNo As DialogResult = MessageBox.Show("終了してもよろしいですか", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If YesOrNo = Windows.Forms.DialogResult.Yes Then

                ' Device_Close returns no status, so nothing here can detect a failed close or
                ' stop the form from closing.
                TUSBCNE1.Tusbs03cne1_Device_Close(gDevID)

                CounterControl1.Dispose()
                CounterControl2.Dispose()
                CounterControl3.Dispose()

            Else
                e.Cancel = True
            End If
            
        Else
            DispOKMessage("測定中です。" & vbCrLf & "停止してから終了して下さい")
            e.Cancel = True
        End If

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ret As Short

        ' gDevID is reset to 0 before the dialog. Device_Open uses whatever value gDevID holds
        ' once the dialog returns OK, and the settings key names are built from that same value.
        gDevID = 0

        Dim setform As New dlgSetID

        If setform.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ret = TUSBCNE1.Tusbs03cne1_Device_Open(gDevID)
            
            If ret <> 0 Then

                DispErrorMessage(GetErrorMessage(ret))

                ' Cancelling the ID dialog or a failed open closes the form from Load, so no panel
                ' is initialised and nothing was opened: it closes without the question.
                RemoveHandler Me.FormClosing, AddressOf frmMain_FormClosing
                Me.Close()

            Else

                ' Each panel is given its channel number before InitMeasure is called on it.
                Me.Text = "エンコーダカウンタ(装置ID番号：" & gDevID & ")"

                CounterControl1.MeasChannel = 1
                CounterControl1.InitMeasure()

                CounterControl2.MeasChannel = 2
                CounterControl2.InitMeasure()

                CounterControl3.MeasChannel = 3
                CounterControl3.InitMeasure()

            End If

        Else
            RemoveHandler Me.FormClosing, AddressOf frmMain_FormClosing
            Me.Close()
        End If

    End Sub

End Class
