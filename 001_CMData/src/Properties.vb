' Keeps the program's persisted settings in shared fields, so every caller reads and writes one
' in-memory copy instead of going to My.Settings directly. GetValues loads each stored value into
' its matching field, and SaveToSettings copies every field back and then writes the store to
' disk. GetValues should run before the fields are read, because until then they hold the type
' defaults: False, 0 or Nothing. Changes made to the fields are kept only after SaveToSettings
' runs.
Imports Microsoft.VisualBasic
Imports System
Public Class Properties
    ''' <summary>
    ''' Each field matches a My.Settings entry of the same name and type, so the assignments in both
    ''' methods compile without conversion.
    ''' </summary>
    Public Shared Setting1, Setting2, Setting3, Setting4, Setting5, Setting13 As Boolean
    Public Shared Setting6, AuthCode, IPAddress As String
    Public Shared Setting7, Setting8, Setting9, Setting10 As Integer
    Public Shared Setting11, Setting12 As Integer
    ''' <summary>
    ''' The twenty ach_show values are copied one by one in both methods, so adding one means
    ''' editing the declaration and both methods.
    ''' </summary>
    Public Shared ach_show1, ach_show2, ach_show3 As Integer
    Public Shared ach_show4, ach_show5, ach_show6, ach_show7 As Integer
    Public Shared ach_show8, ach_show9, ach_show10, ach_show11 As Integer
    Public Shared ach_show12, ach_show13, ach_show14, ach_show15 As Integer
    Public Shared ach_show16, ach_show17, ach_show18, ach_show19 As Integer
    Public Shared ach_show20 As Integer

    ''' <summary>
    ''' Pushes every field into My.Settings in a fixed order and finishes with a single Save, so
    ''' nothing reaches disk until all values are assigned.
    ''' </summary>
    Public Shared Sub SaveToSettings()
        My.Settings.Setting1 = Setting1
        My.Settings.Setting2 = Setting2
        My.Settings.Setting3 = Setting3
        My.Settings.Setting4 = Setting4
        My.Settings.Setting5 = Setting5
        My.Settings.Setting6 = Setting6
        My.Settings.Setting7 = Setting7
        My.Settings.Setting8 = Setting8
        My.Settings.Setting9 = Setting9
        My.Settings.Setting10 = Setting10
        My.Settings.Setting11 = Setting11
        My.Settings.Setting12 = Setting12
        My.Settings.Setting13 = Setting13

        My.Settings.ach_show1 = ach_show1
        My.Settings.ach_show2 = ach_show2
        My.Settings.ach_show3 = ach_show3
        My.Settings.ach_show4 = ach_show4
        My.Settings.ach_show5 = ach_show5
        My.Settings.ach_show6 = ach_show6
        My.Settings.ach_show7 = ach_show7
        My.Settings.ach_show8 = ach_show8
        My.Settings.ach_show9 = ach_show9
        My.Settings.ach_show10 = ach_show10
        My.Settings.ach_show11 = ach_show11
        My.Settings.ach_show12 = ach_show12
        My.Settings.ach_show13 = ach_show13
        My.Settings.ach_show14 = ach_show14
        My.Settings.ach_show15 = ach_show15
        My.Settings.ach_show16 = ach_show16
        My.Settings.ach_show17 = ach_show17
        My.Settings.ach_show18 = ach_show18
        My.Settings.ach_show19 = ach_show19
        My.Settings.ach_show20 = ach_show20

        My.Settings.AuthCode = AuthCode
        My.Settings.IPAddress = IPAddress
        ' Without this call, the assignments above change My.Settings only for the running process
        ' and are lost at exit.
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Overwrites every field with its stored value, discarding any unsaved change made to the
    ''' fields.
    ''' </summary>
    Public Shared Sub GetValues()
        Setting1 = My.Settings.Setting1
        Setting2 = My.Settings.Setting2
        Setting3 = My.Settings.Setting3
        Setting4 = My.Settings.Setting4
        Setting5 = My.Settings.Setting5
        Setting6 = My.Settings.Setting6
        Setting7 = My.Settings.Setting7
        Setting8 = My.Settings.Setting8
        Setting9 = My.Settings.Setting9
        Setting10 = My.Settings.Setting10
        Setting11 = My.Settings.Setting11
        Setting12 = My.Settings.Setting12
        Setting13 = My.Settings.Setting13


        ach_show1 = My.Settings.ach_show1
        ach_show2 = My.Settings.ach_show2
        ach_show3 = My.Settings.ach_show3
        ach_show4 = My.Settings.ach_show4
        ach_show5 = My.Settings.ach_show5
        ach_show6 = My.Settings.ach_show6
        ach_show7 = My.Settings.ach_show7
        ach_show8 = My.Settings.ach_show8
        ach_show9 = My.Settings.ach_show9
        ach_show10 = My.Settings.ach_show10
        ach_show11 = My.Settings.ach_show11
        ach_show12 = My.Settings.ach_show12
        ach_show13 = My.Settings.ach_show13
        ach_show14 = My.Settings.ach_show14
        ach_show15 = My.Settings.ach_show15
        ach_show16 = My.Settings.ach_show16
        ach_show17 = My.Settings.ach_show17
        ach_show18 = My.Settings.ach_show18
        ach_show19 = My.Settings.ach_show19
        ach_show20 = My.Settings.ach_show20

        ' If reading AuthCode throws, the exception is swallowed, IPAddress is not read, and both
        ' fields keep their earlier values.
        Try
            AuthCode = My.Settings.AuthCode
            IPAddress = My.Settings.IPAddress
        Catch ex As Exception

        End Try
    End Sub

End Class
