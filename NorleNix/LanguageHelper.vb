' Switches the calling thread's UI and formatting culture, then reloads the form's localized
' designer resources. It applies them to the form itself, then recursively to every child control.
' Because ToolStrip items are not in the Controls collection, it walks them and any nested
' drop-down items separately.
Imports System.Globalization
Imports System.Threading
Imports System.ComponentModel
Public Class LanguageHelper

    Public Shared Function SetLanguage(ByVal languageName As String, ByVal frm As Form) As Boolean
        Try

            ' An unknown culture name throws here before either culture changes, and the Catch
            ' turns that into a False result.
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)

            Dim res As ComponentResourceManager = New ComponentResourceManager(frm.GetType)

            ' "$this" is the designer's resource key for the form itself; children are keyed by
            ' their control Name.
            res.ApplyResources(frm, "$this")

            ApplyResource(frm, res)

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' 获取指定Form对象中的全部控件(递归)，并给该控件设置资源
    ''' </summary>
    Private Shared Sub ApplyResource(ByVal control As Control, ByVal res As ComponentResourceManager)

        '递归
        For Each ctl As Control In control.Controls

            '给该控件设置相应资源
            res.ApplyResources(ctl, ctl.Name)

            '递归
            ApplyResource(ctl, res)

            ' The cast selects the ToolStrip overload so that its items, which Controls does not
            ' enumerate, also receive resources.
            If ctl.GetType Is GetType(ToolStrip) Or ctl.GetType.IsSubclassOf(GetType(ToolStrip)) Then
                ApplyResource(CType(ctl, ToolStrip), res)

            End If
        Next
    End Sub

    ''' <summary>
    ''' 给ToolStrip中的item设置相应的资源
    ''' </summary>
    Private Shared Sub ApplyResource(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each item As ToolStripItem In toolstrip.Items
                ApplyResource(item, resources)
            Next
        End If

    End Sub

    ''' <summary>
    ''' 给ToolStrip中的item设置相应的资源
    ''' </summary>
    Private Shared Sub ApplyResource(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)

        ' Menu items and drop-down buttons derive from ToolStripDropDownItem; recursing into their
        ' DropDownItems localizes submenus to any depth.
        If item.GetType.IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            Dim dropDownItem As ToolStripDropDownItem = CType(item, ToolStripDropDownItem)

            If dropDownItem.DropDownItems.Count > 0 Then
                For Each subItem As ToolStripItem In dropDownItem.DropDownItems
                    ApplyResource(subItem, resources)
                Next
            End If

        End If
    End Sub

End Class
