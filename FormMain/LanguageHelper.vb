Imports System.Globalization
Imports System.Threading
Imports System.ComponentModel
Public Class LanguageHelper
    Public Shared Function SetLanguage(languageName As String, frm As Form) As Boolean
        Try
            ' Resources are loaded with the current thread's UI culture, so set it first
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            ' An unknown culture name makes GetCultureInfo throw. SetLanguage then returns False
            ' instead of throwing.
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)


            Dim moduleResources As ComponentResourceManager = New ComponentResourceManager(frm.[GetType]())
            ' "$this" is the resource key for the form's own properties, such as its title and
            ' size.
            moduleResources.ApplyResources(frm, "$this")
            ApplyResouce(frm, moduleResources)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Shared Sub ApplyResouce(control As Control, res As ComponentResourceManager)

        For Each c As Control In control.Controls
            ' Resource keys are control names looked up in the form's own resources.
            res.ApplyResources(c, c.Name)

            ApplyResouce(c, res)

            ' ToolStrip items are not in Controls, so they are walked separately. IsSubclassOf
            ' also covers MenuStrip and StatusStrip.
            If c.[GetType]() Is GetType(ToolStrip) Or c.[GetType]().IsSubclassOf(GetType(ToolStrip)) Then

                ApplyResouce(DirectCast(c, ToolStrip), res)
            End If
        Next
    End Sub

    Private Shared Sub ApplyResouce(toolstrip As ToolStrip, resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then

            For Each item As ToolStripItem In toolstrip.Items
                ApplyResouce(item, resources)

            Next
        End If
    End Sub

    Private Shared Sub ApplyResouce(item As ToolStripItem, resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)

        ' Drop-down items nest to any depth and are applied recursively.
        If item.[GetType]().IsSubclassOf(GetType(ToolStripDropDownItem)) Then

            Dim toolDropDownItem As ToolStripDropDownItem = DirectCast(item, ToolStripDropDownItem)
            If toolDropDownItem.DropDownItems.Count > 0 Then

                For Each subItem As ToolStripItem In toolDropDownItem.DropDownItems
                    ApplyResouce(subItem, resources)
                Next
            End If
        End If
    End Sub
End Class
