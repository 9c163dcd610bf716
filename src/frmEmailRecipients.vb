''' <summary>
''' Lets the user edit the email and SMS recipient list, which is kept as one colon-separated string
''' in My.Settings.EmailToAddress. On load, that string is split into the list box, and the SMS
''' provider combo box is filled from an XML file in the application folder. Adding an email only
''' requires an "@". Adding an SMS recipient joins a 10-character phone number with the chosen
''' provider's address. OK writes the list back to the setting before closing, while Cancel closes
''' without saving, so edits are discarded.
''' </summary>
Public Class frmEmailRecipients

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        SaveEmailSMS()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmEmailRecipients_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbEmailRecipients.Items.Clear()
        Call LoadEmailSMS()
        Call LoadComboBox()
    End Sub

    Private Sub LoadEmailSMS()

        ' Empty pieces, such as the one after the trailing colon that SaveEmailSMS writes, are
        ' skipped, so "a@x:b@y:" loads as two entries.
        Dim EmailPhoneForWork() As Object = Split(My.Settings.EmailToAddress, ":")
        Dim Recipient As Object
        For Each Recipient In EmailPhoneForWork
            If Recipient <> "" Then
                lbEmailRecipients.Items.Add(Recipient)
            End If
        Next

    End Sub

    Private Sub SaveEmailSMS()
        Dim lbitem As Object
        Dim RecipientList As String = ""
        For Each lbitem In lbEmailRecipients.Items
            ' Every entry gets a trailing colon, so an empty list saves "" and two entries save
            ' "a@x:b@y:".
            RecipientList = RecipientList & lbitem & ":"
        Next
        My.Settings.EmailToAddress = RecipientList
    End Sub

    Private Sub cmdRemoveSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveSelected.Click
        lbEmailRecipients.Items.Remove(lbEmailRecipients.SelectedItem)
    End Sub

    Private Sub cmdAddEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddEmail.Click
        '' Check for empty field

        If tbEmailAddress.Text = "" Then
            MsgBox("You must enter an email Address")
            Exit Sub
        End If
        If tbEmailAddress.Text.Contains("@") = False Then
            MsgBox("You must enter an email Address")
            Exit Sub
        End If


        Try
            lbEmailRecipients.Items.Add(tbEmailAddress.Text)
            tbEmailAddress.Text = ""
        Catch ex As Exception
            MsgBox("Error: Please Check you Event Log")
        End Try

    End Sub

    Private Sub cmdAddSMSAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddSMSAddress.Click

        If tbPhoneNumbers.Text = "" Then
            MsgBox("You must enter an phone number")
            Exit Sub
        End If

        ' Only the length is checked, not whether the characters are digits, so any 10 characters
        ' pass.
        If tbPhoneNumbers.TextLength <> 10 Then
            MsgBox("You must enter an phone number")
            Exit Sub
        End If
        If cbSMSProviders.SelectedItem Is Nothing OrElse cbSMSProviders.SelectedItem.ToString = "" Then
            MsgBox("You must select an cell provider")
            Exit Sub
        End If
        Try
            ' SelectedItem is a ValueDescriptionPair read late-bound, and its Value is the
            ' provider address, so the stored entry is the phone number followed directly by that
            ' address.
            lbEmailRecipients.Items.Add(tbPhoneNumbers.Text & (Trim(cbSMSProviders.SelectedItem.Value)).TrimStart())
            tbPhoneNumbers.Text = ""
        Catch ex As Exception
            MsgBox("Error: Please Check you Event Log")
        End Try

    End Sub

    Private Sub LoadComboBox()
        Try
            Dim provids As New Xml.XmlDocument
            ' With no resolver, loading does not fetch external DTDs or entities referenced by the
            ' file.
            provids.XmlResolver = Nothing
            provids.Load(My.Application.Info.DirectoryPath & "\Email\SMSProviders.xml")
            Dim smsaddress, smsname As Object
            Dim provnode As Xml.XmlNode
            For Each provnode In provids("SMSProviders")
                ' Children named "Release" are skipped. Any other child lacking SMSProvidersName
                ' or SMSProvidersAddress text throws, which stops the loop, so later providers are
                ' not added and the error is logged with id 69.
                If provnode.Name <> "Release" Then
                    smsname = Trim(provnode("SMSProvidersName").FirstChild.Value.ToString)
                    smsaddress = Trim(provnode("SMSProvidersAddress").FirstChild.Value.ToString)
                    cbSMSProviders.Items.Add(New ValueDescriptionPair(Trim(smsaddress).TrimStart, Trim(smsname).TrimStart))
                End If
            Next
        Catch ex As Exception
            My.Application.Log.WriteEntry(ex.ToString, TraceEventType.Error, 69)
        End Try

    End Sub
End Class

''' <summary>
''' Holds a combo box item's value alongside its text. ToString returns Description, which is what
''' the combo box displays, while Value carries the provider address.
''' </summary>
Public Class ValueDescriptionPair

    Public Value As Object
    Public Description As String

    Public Sub New(ByVal NewValue As Object, ByVal NewDescription As String)
        Value = NewValue
        Description = NewDescription
    End Sub

    Public Overrides Function ToString() As String
        Return Description
    End Function

End Class
