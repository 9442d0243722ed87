' Saves a WinForms form's position, window state and the values of its child controls to a text
' file of key=value records, and restores them later. Saving walks the control tree recursively
' and adds one entry per supported control to a dictionary, then writes the whole dictionary out.
' Loading reads the file into a dictionary, applies the form's bounds and state, then walks the
' tree again and assigns each control the value stored under its Name. Both directions dispatch on
' the exact runtime type name, so a control of a derived type is not matched, but its children
' still are.
Imports System.IO

Namespace P2CC
Public Class FileSaveTools
    ''' <summary>
    ''' These are arrays because the String.Split overloads used take a String array; writing uses
    ''' element 0.
    ''' </summary>
    Private Shared LineDelimiters() As String = {"<n>"}
    Private Shared FieldDelimiters() As String = {"="}

    ''' <summary>
    ''' Callers pass the current value as default_value, so a key missing from the file leaves the
    ''' form or control unchanged.
    ''' </summary>
    Private Shared Function GetSetting(ByRef dict As Dictionary(Of String, String), ByVal setting_name As String, ByVal default_value As String) As String
        If dict.ContainsKey(setting_name) Then
            Return dict.Item(setting_name)
        Else
            Return default_value
        End If
    End Function

    Private Shared Function LoadSettingsFile(ByVal filename As String) As Dictionary(Of String, String)
        Dim dict As New Dictionary(Of String, String)
        Dim text As String = File.ReadAllText(filename)

        ' Records are separated by the literal "<n>", not newlines. Values must not contain "<n>",
        ' or they are split; a value is all that follows the first "=", and may be empty.
        Dim lines() As String = text.Split(LineDelimiters, StringSplitOptions.RemoveEmptyEntries)
        For Each line As String In lines
            If line.Trim.Length = 0 Then Continue For
            Dim fields() As String = line.Split(FieldDelimiters, 2, StringSplitOptions.None)
            ' A record with no "=" yields one field, and a repeated key makes Add throw; both are
            ' skipped silently, so the first occurrence of a key wins.
            Try
                dict.Add(fields(0), fields(1))
            Catch
            End Try
        Next

        Return dict
    End Function

    Public Shared Function LoadAllSettings(ByVal filename As String, ByVal frm As Form) As Dictionary(Of String, String)
        ' A missing file returns Nothing rather than an empty dictionary and leaves the form
        ' untouched.
        If IO.File.Exists(filename) = False Then Return Nothing
        Dim dict As Dictionary(Of String, String) = LoadSettingsFile(filename)

        ' The string results are converted implicitly to Integer for SetBounds, so a non-numeric
        ' stored value throws InvalidCastException.
        frm.SetBounds(GetSetting(dict, "FormLeft", CStr(frm.Left)),
                      GetSetting(dict, "FormTop", CStr(frm.Top)),
                      GetSetting(dict, "FormWidth", CStr(frm.Width)),
                      GetSetting(dict, "FormHeight", CStr(frm.Height)))
        ' Window state is stored as its numeric enum value, for example "2" for Maximized, and is
        ' converted back through Integer.
        Dim winState As Integer = GetSetting(dict, "FormWindowState", CStr(frm.WindowState))
        frm.WindowState = CType(winState, FormWindowState)

        LoadChildSettings(dict, frm)
        Return dict
    End Function

    Public Shared Sub LoadChildSettings(ByVal dict As Dictionary(Of String, String), ByVal parent As Control)
        For Each ctrl As Control In parent.Controls
            Select Case ctrl.GetType.Name
                Case "TextBox", "ComboBox",
                 "Label"
                    ctrl.Text = GetSetting(dict, ctrl.Name, ctrl.Text)
                Case "CheckBox"
                    Dim chk As CheckBox = CType(ctrl, CheckBox)
                    ' Boolean.Parse accepts the "True"/"False" text that Checked.ToString writes;
                    ' any other text throws FormatException.
                    chk.Checked = Boolean.Parse(GetSetting(dict, ctrl.Name, chk.Checked.ToString))
                Case "VScrollBar"
                    Dim vScroll As VScrollBar = CType(ctrl, VScrollBar)
                    ' A stored value outside Minimum..Maximum throws ArgumentOutOfRangeException
                    ' here, and the same holds for the HScrollBar and NumericUpDown cases.
                    vScroll.Value = GetSetting(dict, ctrl.Name, CStr(vScroll.Value))
                Case "HScrollBar"
                    Dim hScroll As HScrollBar = CType(ctrl, HScrollBar)
                    hScroll.Value = GetSetting(dict, ctrl.Name, CStr(hScroll.Value))
                Case "NumericUpDown"
                    Dim nud As NumericUpDown = CType(ctrl, NumericUpDown)
                    nud.Value = Decimal.Parse(GetSetting(dict, ctrl.Name, CStr(nud.Value)).ToString)
                Case "ListBox"
                    Dim lst As ListBox = CType(ctrl, ListBox)
                    ' Items are kept under a separate key, such as "L.Items" for a ListBox named
                    ' L. An empty or missing entry keeps the current items instead of clearing
                    ' them.
                    Dim items As String = GetSetting(dict, ctrl.Name & ".Items", "")
                    If items.Length > 0 Then
                        lst.Items.Clear()
                        ' Empty pieces are dropped, so the trailing ";" written on save adds no
                        ' blank item; an item that itself contained ";" comes back as several
                        ' items.
                        For Each i As String In items.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
                            lst.Items.Add(i)
                        Next
                    End If
                    ctrl.Text = GetSetting(dict, ctrl.Name, ctrl.Text)
            End Select

            ' Recursion runs for every control, matched or not, so controls inside panels and
            ' group boxes are restored too. Two controls with the same Name anywhere in the tree
            ' share one key.
            LoadChildSettings(dict, ctrl)
        Next
    End Sub

    Private Shared Sub SaveSetting(ByRef dict As Dictionary(Of String, String), ByVal setting_name As String, ByVal value As String)
        ' Add throws ArgumentException on an existing key, so the dictionary given to
        ' SaveAllSettings must not already hold any key being saved, and control names must be
        ' unique across the tree.
        dict.Add(setting_name, value)
    End Sub

    Private Shared Sub SaveSettingsFile(ByRef dict As Dictionary(Of String, String), ByVal filename As String)
        Dim sb As New Text.StringBuilder

        ' Keys and Values enumerate in the same order, so position i pairs a key with its value.
        ' The file is overwritten; for example {"A":"1"} becomes "A=1<n>".
        For i = 0 To dict.Count - 1
            sb.Append(dict.Keys(i) & FieldDelimiters(0) & dict.Values(i) & LineDelimiters(0))
        Next

        File.WriteAllText(filename, sb.ToString)
    End Sub

    Public Shared Sub SaveAllSettings(ByVal filename As String, ByVal frm As Form, ByRef dict As Dictionary(Of String, String))
        SaveSetting(dict, "FormWindowState", CStr(frm.WindowState))
        ' When the form is minimized or maximized, RestoreBounds gives the normal-state rectangle,
        ' so reopening restores the size used before maximizing rather than the full screen.
        If frm.WindowState = FormWindowState.Normal Then
            SaveSetting(dict, "FormLeft", CStr(frm.Left))
            SaveSetting(dict, "FormTop", CStr(frm.Top))
            SaveSetting(dict, "FormWidth", CStr(frm.Width))
            SaveSetting(dict, "FormHeight", CStr(frm.Height))
        Else
            SaveSetting(dict, "FormLeft", CStr(frm.RestoreBounds.Left))
            SaveSetting(dict, "FormTop", CStr(frm.RestoreBounds.Top))
            SaveSetting(dict, "FormWidth", CStr(frm.RestoreBounds.Width))
            SaveSetting(dict, "FormHeight", CStr(frm.RestoreBounds.Height))
        End If

        ' The form entries go in first and the controls after, then the whole dictionary is
        ' written in a single call.
        SaveChildSettings(dict, frm)
        SaveSettingsFile(dict, filename)
    End Sub

    Public Shared Sub SaveChildSettings(ByVal dict As Dictionary(Of String, String), ByVal parent As Control)
        For Each ctrl As Control In parent.Controls
            Console.WriteLine(ctrl.GetType.Name)
            Select Case ctrl.GetType.Name
                Case "TextBox", "ComboBox",
                 "Label"
                    SaveSetting(dict, ctrl.Name, ctrl.Text)
                Case "CheckBox"
                    Dim chk As CheckBox = CType(ctrl, CheckBox)
                    SaveSetting(dict, ctrl.Name, chk.Checked.ToString)
                Case "VScrollBar"
                    Dim vScroll As VScrollBar = CType(ctrl, VScrollBar)
                    SaveSetting(dict, ctrl.Name, CStr(vScroll.Value))
                Case "HScrollBar"
                    Dim hScroll As HScrollBar = CType(ctrl, HScrollBar)
                    SaveSetting(dict, ctrl.Name, CStr(hScroll.Value))
                Case "NumericUpDown"
                    Dim nud As NumericUpDown = CType(ctrl, NumericUpDown)
                    SaveSetting(dict, ctrl.Name, CStr(nud.Value))
                Case "ListBox"
                    Dim lst As ListBox = CType(ctrl, ListBox)
                    Dim items As String = ""
                    ' Each item is cast to String, so a ListBox holding non-string objects throws
                    ' InvalidCastException here.
                    For Each item As String In lst.Items
                        items += item & ";"
                    Next
                    ' Every item is followed by ";", so items a and b are stored as "a;b;".
                    SaveSetting(dict, ctrl.Name & ".Items", items)
                    SaveSetting(dict, ctrl.Name, ctrl.Text)
            End Select

            SaveChildSettings(dict, ctrl)
        Next
    End Sub
End Class
End Namespace
