' Compares the installed program version and the local SMS provider list against the versions
' published on the web, and enables an update button for each one that is behind. On load, the
' form records the check-in time and then runs the core check followed by the SMS check. Both
' checks pass their two version strings to CompareVersions. The SMS update button replaces the
' local list with the web copy and then reruns the SMS check, which refreshes the labels and the
' button.
Imports System.Xml
Public Class frmWebUpdate

    Public WebVersion As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmWebUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The check-in time is stored before either check runs, so it is saved even when both
        ' checks end in "Error".
        My.Settings.LastCheckIn = Date.Now
        CheckCoreForUpdates()
        CheckSMSForUpdates()
    End Sub

    Private Sub CheckSMSForUpdates()
        Dim CurrentVerison As String = CheckXLMForUpdates(My.Application.Info.DirectoryPath + "\Email\SMSProviders.xml")
        Dim webVerison As String

        webVerison = CheckXLMForUpdates("http://updates.example/StationAlert/SMSProviders.xml")

        lbSMSWebVersion.Text = webVerison

        lbSMSCurrentVerison.Text = CurrentVerison

        ' Select Case True takes the first true case. If both strings are "Error", they match here
        ' and the button is disabled. If only one is "Error", CompareVersions returns 1 and the
        ' next case disables the button.
        Select Case True
            Case CurrentVerison = webVerison
                cmdUpdateSMSProviders.Enabled = False
            Case CompareVersions(CurrentVerison, webVerison) > 0
                ' Have the current verison... Do nothing
                cmdUpdateSMSProviders.Enabled = False
            Case CompareVersions(CurrentVerison, webVerison) < 0
                ' Need To Update
                cmdUpdateSMSProviders.Enabled = True
        End Select


    End Sub

    Private Function CompareVersions(ByVal first As String, ByVal second As String) As Integer
        Dim firstVersion As Version = Nothing
        Dim secondVersion As Version = Nothing
        If Version.TryParse(first, firstVersion) AndAlso Version.TryParse(second, secondVersion) Then
            Return firstVersion.CompareTo(secondVersion)
        End If
        ' A version that can't be read, such as "Error", offers no update.
        Return 1
    End Function

    Private Function CheckXLMForUpdates(ByVal XMLLocation As String)
        'General file system initiation
        Dim doc As XmlDocument
        doc = New XmlDocument()

        Try
            ' A missing file or unreachable URL throws here, and the Catch returns "Error".
            doc.Load(XMLLocation)
            ' Only the first Release child of the SMSProviders root is used. If the root is
            ' missing, the loop throws and the Catch returns "Error".
            For Each node As XmlNode In doc("SMSProviders")
                Select Case node.Name
                    Case "Release"
                        Dim main As Single
                        Dim secondary As Single
                        Dim build As Single
                        Dim revision As Single

                        ' Val reads the leading number of each field, so "3abc" gives 3 and text
                        ' with no digits gives 0. A missing child element throws and ends in
                        ' "Error".
                        main = Val(node("main").InnerXml)
                        secondary = Val(node("secondary").InnerXml)
                        build = Val(node("build").InnerXml)
                        revision = Val(node("revision").InnerXml)
                        Return main & "." & secondary & "." & build & "." & revision
                End Select
            Next

            ' This is reached when the root has no Release child.
            Return "Error"
        Catch ex As Exception
            Return "Error"
        End Try

    End Function

    Private Sub CheckCoreForUpdates()
        lbCoreWebVerison.Text = Funtions.CheckForUpDatesViaWeb("Release")

        lbCoreCurrentVerison.Text = My.Application.Info.Version.ToString

        ' Strings that differ but parse to equal versions, such as "1.0" and "1.00", match no case
        ' and leave the button as it was.
        Select Case True
            Case lbCoreCurrentVerison.Text = lbCoreWebVerison.Text
                cmdUpdateCore.Enabled = False
            Case CompareVersions(lbCoreCurrentVerison.Text, lbCoreWebVerison.Text) < 0
                ' Need To Update
                cmdUpdateCore.Enabled = True
            Case CompareVersions(lbCoreCurrentVerison.Text, lbCoreWebVerison.Text) > 0
                ' Have the current verison... Do nothing
                cmdUpdateCore.Enabled = False
        End Select
    End Sub

    Private Sub cmdUpdateCore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateCore.Click
        ' Opens the update page in the default browser, since the core update is not applied by
        ' this form.
        Process.Start("http://updates.example/")
    End Sub

    Private Sub cmdUpdateSMSProviders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateSMSProviders.Click
        Dim doc As New XmlDocument()
        Try
            doc.Load("http://updates.example/StationAlert/SMSProviders.xml")
        Catch ex As Exception
            ' Without the web list, the local one stays as it is.
            My.Application.Log.WriteEntry(ex.ToString, TraceEventType.Error, 69)
            Exit Sub
        End Try
        ' The rerun check reads the saved file again, so once the versions match, the button is
        ' disabled again.
        doc.Save(My.Application.Info.DirectoryPath + "\Email\SMSProviders.xml")
        CheckSMSForUpdates()
    End Sub
End Class
