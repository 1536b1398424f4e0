' Reads and writes the appSettings "add" entries in the XML config file beside the entry assembly.
' SaveSetting updates the first entry whose key matches, or appends a new entry, then saves.
' DeleteSetting removes the first match and saves only when it removed something. Both reload the
' file on every call and report any failure in a warning message box instead of throwing. AppDir
' returns the folder of the executing assembly.
Option Strict On
Option Explicit On 

Imports System.IO
Imports System.Reflection
Imports System.Xml

Public Class Settings

    Public Shared Sub SaveSetting(ByVal Key As String, ByVal Setting As String)

        Dim blnFound As Boolean = False

        Dim Vcurr As Assembly = System.Reflection.Assembly.GetEntryAssembly

        Try

            ' The path is the assembly's full path plus ".config", so app.exe maps to
            ' app.exe.config.
            Dim sAppConfig As String = Vcurr.Location & ".config"

            Dim FI As New FileInfo(sAppConfig)
            Dim doc As New System.Xml.XmlDocument

            doc.Load(FI.FullName)

            ' The configuration and appSettings elements must both exist, since a missing one
            ' leaves nothing to enumerate and the error lands in the catch.
            For Each Node As XmlNode In doc("configuration")("appSettings")

                If Node.Name = "add" Then
                    ' An "add" node with no key attribute fails here and ends the call through the
                    ' catch.
                    If Node.Attributes.GetNamedItem("key").Value = Key Then
                        Node.Attributes.GetNamedItem("value").Value = Setting
                        blnFound = True
                        ' Stopping at the first match leaves any later duplicates of the key
                        ' unchanged.
                        Exit For
                    End If
                End If

            Next Node

            If Not blnFound Then

                Dim newElem As XmlElement
                Dim ANode As XmlAttribute
                Dim ANode2 As XmlAttribute

                newElem = doc.CreateElement("add")

                ANode = doc.CreateAttribute("key")
                ANode.Value = Key
                newElem.Attributes.Append(ANode)
                ANode2 = doc.CreateAttribute("value")
                ANode2.Value = Setting
                newElem.Attributes.Append(ANode2)

                doc("configuration")("appSettings").AppendChild(newElem)
            End If

            doc.Save(FI.FullName)

        Catch Ex As Exception
            MessageBox.Show("Err in SaveSetting=" & Ex.Message, "Settings.SaveSetting", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Public Shared Sub DeleteSetting(ByVal Key As String)

        Dim blnFound As Boolean = False

        ' Get the entry assembly, whose config file SaveSetting writes
        Dim Vcurr As Assembly = System.Reflection.Assembly.GetEntryAssembly

        Try

            Dim sAppConfig As String = Vcurr.Location & ".config"

            Dim FI As New FileInfo(sAppConfig)
            Dim doc As New System.Xml.XmlDocument

            doc.Load(FI.FullName)

            For Each Node As XmlNode In doc("configuration")("appSettings")
                If Node.Name = "add" Then
                    If Node.Attributes.GetNamedItem("key").Value = Key Then
                        ' Exiting right after the removal avoids enumerating a child list that has
                        ' just changed.
                        Node.ParentNode.RemoveChild(Node)
                        blnFound = True
                        Exit For
                    End If
                End If

            Next Node

            If blnFound Then doc.Save(FI.FullName)

        Catch Ex As Exception
            MessageBox.Show("Err in DeleteSetting=" & Ex.Message, "Settings.DeleteSetting", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Public Shared Function AppDir() As String
        ' Uses the executing assembly, not the entry assembly used for the config file, so the two
        ' folders differ when this class is loaded from a library.
        AppDir = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Function

End Class
