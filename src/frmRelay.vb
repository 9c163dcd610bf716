''' <summary>
''' Dialog for one relay's settings. The caller sets WitchRelay before showing it, and Load and OK
''' both remove its spaces to build the setting names, so "Relay 1" reads and writes Relay1ComPort,
''' Relay1Lenth, Relay1Repets and Relay1Between. OK saves them to disk and returns DialogResult.OK;
''' Cancel returns Cancel and writes nothing.
''' </summary>
Public Class frmRelay

    ''' <summary>
    ''' "Relay 1" or "Relay 2": names the relay whose settings this dialog edits.
    ''' </summary>
    Public WitchRelay As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim Relay As String = WitchRelay.Replace(" ", "")
        My.Settings(Relay & "ComPort") = cbComPort.Text
        ' Convert.ToInt32 rounds a Decimal to the nearest integer and sends halves to the even
        ' one, so a spinner value of 2.5 would store 2.
        My.Settings(Relay & "Lenth") = Convert.ToInt32(nudLenth.Value)
        My.Settings(Relay & "Repets") = Convert.ToInt32(nudRepets.Value)
        My.Settings(Relay & "Between") = Convert.ToInt32(nudBetween.Value)
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmRelay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Relay As String = WitchRelay.Replace(" ", "")
        Me.Text = WitchRelay & " Setup"
        cbComPort.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        cbComPort.Text = My.Settings(Relay & "ComPort")
        nudLenth.Value = My.Settings(Relay & "Lenth")
        nudRepets.Value = My.Settings(Relay & "Repets")
        nudBetween.Value = My.Settings(Relay & "Between")
    End Sub

End Class
