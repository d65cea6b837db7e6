' Stands in for the framework's settings provider, which under Mono ignores the user-scoped values
' of the program's .config file and saves user.config without them. Values come from the .config
' file, then from user.config in the user's local application data, where the changed ones are saved.
Imports System.Collections.Generic
Imports System.Configuration
Imports System.IO
Imports System.Xml.Linq

Public Class ConfigFileSettingsProvider
    Inherits SettingsProvider

    Public Overrides Property ApplicationName As String = Path.GetFileName(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)

    Public Overrides Sub Initialize(ByVal name As String, ByVal config As Specialized.NameValueCollection)
        MyBase.Initialize(If(name, "ConfigFileSettingsProvider"), config)
    End Sub

    Private ReadOnly Property UserFile As String
        Get
            ' The file sits directly under a folder named for the .config file, unlike the
            ' framework's provider, whose path also includes company, evidence-hash and version
            ' folders.
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), ApplicationName, "user.config")
        End Get
    End Property

    Private Shared Sub Read(ByVal file As String, ByVal group As String, ByVal values As Dictionary(Of String, String))
        If Not IO.File.Exists(file) Then Return
        For Each setting As XElement In XDocument.Load(file).Descendants(group).Elements("setting")
            values(setting.Attribute("name").Value) = setting.Element("value").Value
        Next
    End Sub

    Public Overrides Function GetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyCollection) As SettingsPropertyValueCollection
        Dim stored As New Dictionary(Of String, String)
        Read(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile, CStr(context("GroupName")), stored)
        Read(UserFile, CStr(context("GroupName")), stored)
        Dim result As New SettingsPropertyValueCollection
        For Each setting As SettingsProperty In collection
            Dim value As New SettingsPropertyValue(setting)
            value.SerializedValue = If(stored.ContainsKey(setting.Name), stored(setting.Name), setting.DefaultValue)
            value.IsDirty = False
            result.Add(value)
        Next
        Return result
    End Function

    Public Overrides Sub SetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyValueCollection)
        Dim stored As New Dictionary(Of String, String)
        Read(UserFile, CStr(context("GroupName")), stored)
        For Each value As SettingsPropertyValue In collection
            If value.IsDirty AndAlso value.Property.Attributes.Contains(GetType(UserScopedSettingAttribute)) Then stored(value.Name) = CStr(value.SerializedValue)
        Next
        Dim group As New XElement(CStr(context("GroupName")))
        For Each setting As KeyValuePair(Of String, String) In stored
            group.Add(New XElement("setting", New XAttribute("name", setting.Key), New XAttribute("serializeAs", "String"), New XElement("value", setting.Value)))
        Next
        Directory.CreateDirectory(Path.GetDirectoryName(UserFile))
        Call New XDocument(New XElement("configuration", New XElement("userSettings", group))).Save(UserFile)
    End Sub

End Class
