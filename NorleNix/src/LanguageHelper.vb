' Switches the current thread's culture and reapplies a form's localized designer resources, so
' its texts follow the chosen language. SetLanguage applies resources to the form itself, and then
' the recursive ApplyResouce overloads walk child controls, ToolStrip items and drop-down items,
' matching each one by its Name.
Imports System.Threading
Imports System.Windows.Forms
Imports System.Globalization
Imports System.ComponentModel

Public Class LanguageHelper

    Public Shared Function SetLanguage(ByVal languageName As String, ByVal frm As Form) As Boolean
        ' Any failure, such as an unknown culture name, returns False. If the failure happens
        ' while resources are being applied, the culture has already switched and only some
        ' controls are updated.
        Try
            '请求线程的 CurrentCulture
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)

            ' Resources are looked up by the form's runtime type, so a derived form uses its own
            ' resource set.
            Dim res As New ComponentResourceManager(frm.[GetType]())

            res.ApplyResources(frm, "$this")

            ApplyResouce(frm, res)

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Shared Sub ApplyResouce(ByVal control As Control, ByVal res As ComponentResourceManager)
        For Each c As Control In control.Controls
            res.ApplyResources(c, c.Name)


            ApplyResouce(c, res)
            ' ToolStrip items are not in Controls, so they need this separate walk, and DirectCast
            ' selects the ToolStrip overload.
            If ((c.[GetType]() Is GetType(System.Windows.Forms.ToolStrip)) Or (c.[GetType]().IsSubclassOf(GetType(System.Windows.Forms.ToolStrip)))) Then
                ApplyResouce(DirectCast(c, ToolStrip), res)
            End If
        Next
    End Sub

    Private Shared Sub ApplyResouce(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each item As ToolStripItem In toolstrip.Items
                ApplyResouce(item, resources)
            Next
        End If
    End Sub

    Private Shared Sub ApplyResouce(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
        ' Drop-down items such as menu items hold nested DropDownItems, which are walked
        ' recursively to any depth.
        If item.[GetType]().IsSubclassOf(GetType(System.Windows.Forms.ToolStripDropDownItem)) Then
            Dim toolStripDropDownItem As ToolStripDropDownItem = DirectCast(item, ToolStripDropDownItem)
            If toolStripDropDownItem.DropDownItems.Count > 0 Then
                For Each subItem As ToolStripItem In toolStripDropDownItem.DropDownItems
                    ApplyResouce(subItem, resources)
                Next
            End If
        End If
    End Sub
End Class
