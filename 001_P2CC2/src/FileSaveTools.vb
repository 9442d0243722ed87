''' <summary>
''' Saves and restores ListBox items and text through a settings file where records end with
''' "&lt;n&gt;" and each key and value are joined by "=".
''' </summary>
Public Class FileSaveTools

    ''' <summary>
    ''' Values must not contain "&lt;n&gt;": records split on it, and each record at its first "=".
    ''' </summary>
    Private Shared LineDelimiters() As String = New String() {"<n>"}
    Private Shared FieldDelimiters() As String = New String() {"="}
    Private Shared Function GetSetting(ByRef dict As Dictionary(Of String, String), ByVal setting_name As String,
                                       ByVal default_value As String) As String
        'get setting value from dictionary
        If dict.ContainsKey(setting_name) Then
            Return dict(setting_name)
        Else
            Return default_value
        End If
    End Function

    Private Shared Function LoadSettingsFile(ByVal filename As String) As Dictionary(Of String, String)
        'load settings into dictionary
        Dim dict As New Dictionary(Of String, String)

        Dim data As String = System.IO.File.ReadAllText(filename)

        ' For example "lst.Items=a;b;<n>lst=a<n>" gives two records, "lst.Items" and "lst".
        Dim lines() = data.Split(LineDelimiters, StringSplitOptions.RemoveEmptyEntries)
        For Each line As String In lines
            If line.Trim.Length = 0 Then Continue For
            Dim line_array() = line.Split(FieldDelimiters, 2, StringSplitOptions.None)
            Try
                ' The first occurrence of a key wins. The value is all after the first "=", and may
                ' be empty; a record with no "=" has no second field and is skipped here too.
                dict.Add(line_array(0), line_array(1))
            Catch
                'duplicated value - skip it
            End Try
        Next
        Return dict
    End Function

    Public Shared Function LoadAllSettings(ByVal filename As String, ByVal frm As Form) As Dictionary(Of String, String)
        ' Returns Nothing when there is no file, so callers must check before using the result.
        If IO.File.Exists(filename) = False Then
            Return Nothing
        End If

        Dim dict As Dictionary(Of String, String) = LoadSettingsFile(filename)
        LoadChildSettings(dict, frm)
        Return dict
    End Function


    Public Shared Sub LoadChildSettings(ByVal dict As Dictionary(Of String, String), ByVal parent As Control)
        'this will recursively walk a tree of controls, setting settings (hehe) on each one
        For Each ctl As Control In parent.Controls
            'if it's a listbox...
            Select Case ctl.GetType.Name
                ' This is an exact type name match, so controls derived from ListBox are not
                ' restored.
                Case "ListBox"
                    Dim l As ListBox = CType(ctl, ListBox)
                    Dim newitems As String = GetSetting(dict, ctl.Name & ".Items", "")
                    ' An empty saved list leaves the designer's items in place.
                    If newitems.Length > 0 Then
                        l.Items.Clear()
                        For Each itm As String In newitems.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
                            l.Items.Add(itm)
                        Next
                    End If

                    ' Text is set after the items are loaded, so it can select one of the restored
                    ' entries.
                    ctl.Text = GetSetting(dict, ctl.Name, ctl.Text)
            End Select

            LoadChildSettings(dict, ctl)
        Next
    End Sub

    ''' <summary>
    ''' Add throws if the key already exists, so the dictionary must not already hold these control
    ''' names.
    ''' </summary>
    Private Shared Sub SaveSetting(ByRef dict As Dictionary(Of String, String), ByVal setting_name As String,
                                   ByVal value As String)
        'save setting value into dictionary
        dict.Add(setting_name, value)
    End Sub

    Private Shared Sub SaveSettingsFile(ByRef dict As Dictionary(Of String, String), ByVal filename As String)
        Dim sb As New System.Text.StringBuilder

        Dim l As Integer = dict.Count
        For i As Integer = 0 To l - 1
            sb.Append(dict.Keys(i) & FieldDelimiters(0) _
                & dict.Values(i) & LineDelimiters(0))
        Next
        System.IO.File.WriteAllText(filename, sb.ToString)
    End Sub
    Private Shared Sub SaveSettingsData(ByRef dict As Dictionary(Of String, String), ByVal filename As String)
        Dim sb As New System.Text.StringBuilder

        Dim l As Integer = dict.Count
        For i As Integer = 0 To l
            sb.Append(dict.Keys(i) & FieldDelimiters(0) _
                & dict.Values(i) & LineDelimiters(0))
        Next
    End Sub

    Public Shared Sub SaveAllSettingsData(ByVal filename As String, ByVal frm As Form, ByRef dict As Dictionary(Of String, String))
        'this will collect all the settings for form, frm 
        'into dictionary, dict

        SaveChildSettings(dict, frm)
        SaveSettingsData(dict, filename)
    End Sub

    Public Shared Sub SaveAllSettings(ByVal filename As String, ByVal frm As Form, ByRef dict As Dictionary(Of String, String))
        'this will save all the settings for form, frm 
        'into file, filename  
        'first setup dictionary, then save settings

        SaveChildSettings(dict, frm)
        SaveSettingsFile(dict, filename)
    End Sub

    Public Shared Sub SaveChildSettings(ByVal dict As Dictionary(Of String, String), ByVal parent As Control)
        'this will recursively walk a tree of controls, saving settings on each one
        For Each ctl As Control In parent.Controls
            Console.WriteLine(ctl.GetType.Name)
            'if it's a listbox...
            Select Case ctl.GetType.Name
                Case "ListBox"
                    Dim l As ListBox = CType(ctl, ListBox)
                    Dim items As String = ""
                    ' Every item gets a trailing ";", so items a and b become "a;b;". An item
                    ' containing ";" reloads as several items.
                    For Each itm As String In l.Items
                        items += itm & ";"
                    Next
                    SaveSetting(dict, ctl.Name & ".Items", items)

                    SaveSetting(dict, ctl.Name, ctl.Text)
            End Select

            SaveChildSettings(dict, ctl)
        Next
    End Sub

End Class
