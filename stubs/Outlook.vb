' Stand-in for Outlook's interop (Microsoft.Office.Interop.Outlook), a host program that can't run here.
' Only what FRMConnect's "Email Codes" calls: MailItem.Send writes the message as a text file into
' Outbox/ under the current folder.
Namespace Global.Microsoft.Office.Interop.Outlook
    Public Enum OlItemType
        olMailItem = 0
    End Enum

    Public Enum OlBodyFormat
        olFormatPlain = 1
        olFormatHTML = 2
    End Enum

    Public Class Application
        Public Function CreateItem(itemType As OlItemType) As Object
            Return New MailItem
        End Function
    End Class

    Public Class Recipients
        Inherits System.Collections.Generic.List(Of String)

        Public Shadows Sub Add(address As String)
            MyBase.Add(address)
        End Sub
    End Class

    Public Class MailItem
        Public ReadOnly Property Recipients As New Recipients
        Public Property Subject As String
        Public Property Body As String
        Public Property BodyFormat As OlBodyFormat

        Public Sub Send()
            Dim folder As String = System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), "Outbox")
            System.IO.Directory.CreateDirectory(folder)
            Dim file As String = System.IO.Path.Combine(folder, DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & ".txt")
            System.IO.File.WriteAllText(file, "To: " & String.Join("; ", Recipients) & vbCrLf & "Subject: " & Subject & vbCrLf & vbCrLf & Body & vbCrLf)
        End Sub
    End Class
End Namespace
