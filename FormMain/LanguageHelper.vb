' Translates a form that is already open: it sets the thread's culture, then reapplies the form's
' localized resources to the form, every nested control, the items of tool strips and their
' drop-down menus. SetLanguage is the entry point. The three private ApplyResource overloads walk
' the control tree, tool strip items and drop-down items recursively, all using one
' ComponentResourceManager built from the form's type.
Imports System.Globalization
Imports System.Threading
Imports System.ComponentModel
Public Class LanguageHelper
    Public Shared Function SetLanguage(languageName As String, frm As Form) As Boolean
        ' Any failure, such as an unknown culture name, returns False instead of throwing.
        Try
            ' Resources are loaded with the current thread's UI culture, so set it first
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            ' Setting CurrentCulture also changes number and date formatting on this thread.
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)


            ' Resources are looked up by the form's type, so nested controls use the keys from
            ' that form's resources. "$this" is the key for the form's own properties.
            Dim moduleResources As ComponentResourceManager = New ComponentResourceManager(frm.GetType())
            moduleResources.ApplyResources(frm, "$this")
            ApplyResource(frm, moduleResources)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Shared Sub ApplyResource(control As Control, res As ComponentResourceManager)

        For Each c As Control In control.Controls
            ' Each control's resources are keyed by its Name. A control with no matching entries
            ' is left unchanged.
            res.ApplyResources(c, c.Name)

            ApplyResource(c, res)

            ' Tool strip items are not part of Controls, so they need a walk of their own.
            If c.GetType() Is GetType(ToolStrip) Or c.GetType().IsSubclassOf(GetType(ToolStrip)) Then

                ApplyResource(DirectCast(c, ToolStrip), res)
            End If
        Next
    End Sub

    Private Shared Sub ApplyResource(toolstrip As ToolStrip, resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then

            For Each item As ToolStripItem In toolstrip.Items
                ApplyResource(item, resources)

            Next
        End If
    End Sub

    Private Shared Sub ApplyResource(item As ToolStripItem, resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)

        ' Only ToolStripDropDownItem subclasses, such as menu items, carry DropDownItems, and
        ' those are walked recursively.
        If item.GetType().IsSubclassOf(GetType(ToolStripDropDownItem)) Then

            Dim toolDropDownItem As ToolStripDropDownItem = DirectCast(item, ToolStripDropDownItem)
            If toolDropDownItem.DropDownItems.Count > 0 Then

                For Each subItem As ToolStripItem In toolDropDownItem.DropDownItems
                    ApplyResource(subItem, resources)
                Next
            End If
        End If
    End Sub
End Class
