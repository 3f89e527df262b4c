Imports System.Xml.Linq

''' <summary>The Feature Access page's settings, kept as name/value pairs in App_Data/FeatureAccess.xml.</summary>
Public Class FeatureAccessSettings

    Private Shared ReadOnly FileLock As New Object

    Private Shared ReadOnly Property FilePath As String
        Get
            Return Web.Hosting.HostingEnvironment.MapPath("~/App_Data/FeatureAccess.xml")
        End Get
    End Property

    Private Shared Function Load() As XDocument
        If IO.File.Exists(FilePath) Then Return XDocument.Load(FilePath)
        Return New XDocument(New XElement("settings"))
    End Function

    Private Shared Function Find(doc As XDocument, name As String) As XElement
        Return doc.Root.Elements("setting").FirstOrDefault(Function(e) CStr(e.Attribute("name")) = name)
    End Function

    ''' <summary>The stored value, or defaultValue when nothing is stored under the name.</summary>
    Public Shared Function GetValue(name As String, defaultValue As String) As String
        SyncLock FileLock
            Dim setting = Find(Load(), name)
            Return If(setting Is Nothing, defaultValue, setting.Value)
        End SyncLock
    End Function

    ''' <summary>Stores the value under the name; Nothing removes the name.</summary>
    Public Shared Sub SetValue(name As String, value As String)
        SyncLock FileLock
            Dim doc = Load()
            Dim setting = Find(doc, name)
            If setting IsNot Nothing Then setting.Remove()
            If value IsNot Nothing Then doc.Root.Add(New XElement("setting", New XAttribute("name", name), value))
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(FilePath))
            doc.Save(FilePath)
        End SyncLock
    End Sub

    ''' <summary>The user names allowed to use a feature, one a line.</summary>
    Public Shared Function GetUsers(feature As String) As String()
        Return GetValue("Permissions:" & feature, "").Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Public Shared Sub SetUsers(feature As String, users As String)
        Dim names = users.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(u) u.Trim()).Where(Function(u) u <> "")
        SetValue("Permissions:" & feature, String.Join(vbLf, names))
    End Sub

    ''' <summary>This installation's own identifier, made on first use.</summary>
    Public Shared Function InstallationId() As String
        SyncLock FileLock
            Dim id = GetValue("InstallationId", Nothing)
            If id Is Nothing Then
                id = Guid.NewGuid().ToString("N")
                SetValue("InstallationId", id)
            End If
            Return id
        End SyncLock
    End Function

End Class
