' Downloads an XML version list and returns the requested version as a dotted string, or "NO
' Network" or "Error". Failures are written to both the Windows Application event log and the
' application log.
Imports System.Xml
Module Funtions

    Public Function CheckForUpDatesViaWeb(ByVal VersionsType As String)
        'Check for Update
        Using el As New System.Diagnostics.EventLog("Application", ".", My.Application.Info.ProductName)
            Try
                ' If this check itself throws, the exception is logged and the download is still
                ' attempted.
                If My.Computer.Network.IsAvailable = False Then
                    My.Application.Log.WriteEntry("Internet connect is not available, Can't check for update.", System.Diagnostics.TraceEventType.Information, 69)
                    Return "NO Network"
                End If
            Catch ex As Exception
                el.WriteEntry(ex.ToString, EventLogEntryType.Error)
                My.Application.Log.WriteEntry(ex.ToString, System.Diagnostics.TraceEventType.Error, 69)
            End Try

            Try
                Dim XmlDoc As New XmlDocument()
                Dim settings As New XmlReaderSettings()
                settings.DtdProcessing = DtdProcessing.Ignore
                Using reader As XmlReader = XmlReader.Create("http://updates.example/StationAlert/Version.xml", settings)
                    XmlDoc.Load(reader)
                End Using
                ' Walks the children of the root "versions" element. The first child whose name
                ' equals VersionsType supplies the result.
                For Each node As XmlNode In XmlDoc.Item("versions")
                    If node.Name = VersionsType Then
                        Dim mainv As Single = Val(node.Item("main").InnerXml)
                        Dim subv As Single = Val(node.Item("secondary").InnerXml)
                        Dim buildv As Single = Val(node.Item("build").InnerXml)
                        Dim revisionv As Single = Val(node.Item("revision").InnerXml)
                        Return mainv & "." & subv & "." & buildv & "." & revisionv
                    End If
                Next
            Catch ex As Exception
                el.WriteEntry(ex.ToString, EventLogEntryType.Error)
                My.Application.Log.WriteEntry(ex.ToString, System.Diagnostics.TraceEventType.Error, 69)
            End Try
            ' Reached when no child matches or when any step above failed.
            el.WriteEntry("Was not Able to connect with update Server", EventLogEntryType.Error)
            My.Application.Log.WriteEntry("Was not Able to connect with update Server", System.Diagnostics.TraceEventType.Warning, 70)
            Return "Error"
        End Using
    End Function

End Module
