' Small working replacement for INILib, the INI library that savegame, loadgamescreen and settings
' import; it is not served by any registry. Only the members those callers use are here; the
' reading and writing of the file is handed to the ini-parser-netstandard package, in UTF-8.
Namespace Global.INILib

    Public Class IniFile
        Public ReadOnly Property Sections As New IniFileSectionCollection

        Public Sub LoadFile(path As String)
            Dim data = New IniParser.FileIniDataParser().ReadFile(path, System.Text.Encoding.UTF8)
            For Each sectionData In data.Sections
                Dim section As New IniFileSection(Me, sectionData.SectionName)
                For Each keyData In sectionData.Keys
                    section.KeyValues.Add(New IniFileKeyValuePair(section, keyData.KeyName, keyData.Value))
                Next
                Sections.Add(section)
            Next
        End Sub

        Public Sub Save(path As String)
            Dim data As New IniParser.Model.IniData()
            For Each section In Sections
                data.Sections.AddSection(section.Name)
                ' The entry with no key only stands for a blank line, which the writer puts
                ' between sections by itself.
                For Each pair In section.KeyValues
                    If pair.Key <> "" Then data(section.Name).AddKey(pair.Key, pair.Value)
                Next
            Next
            Call New IniParser.FileIniDataParser().WriteFile(path, data, New System.Text.UTF8Encoding(False))
        End Sub
    End Class

    Public Class IniFileSection
        Public ReadOnly Property Name As String
        Public ReadOnly Property KeyValues As New IniFileKeyValueCollection

        Public Sub New(ini As IniFile, name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class IniFileKeyValuePair
        Public ReadOnly Property Key As String
        Public Property Value As String

        Public Sub New(section As IniFileSection, key As String, Optional value As String = "")
            Me.Key = key
            Me.Value = value
        End Sub
    End Class

    Public Class IniFileSectionCollection
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, IniFileSection)

        Protected Overrides Function GetKeyForItem(item As IniFileSection) As String
            Return item.Name
        End Function
    End Class

    Public Class IniFileKeyValueCollection
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, IniFileKeyValuePair)

        Protected Overrides Function GetKeyForItem(item As IniFileKeyValuePair) As String
            Return item.Key
        End Function
    End Class

End Namespace
