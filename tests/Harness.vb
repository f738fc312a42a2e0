Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game as the program builds it: each Play runs on a thread of its own, so the forms'
''' default instances (Form1, Achievements, Shop, ...) are new, and answers every dialog that opens
''' while it runs. Message boxes are closed and their texts kept in Messages.
''' </summary>
Friend Module Harness

    Public Messages As New List(Of String)

    ''' <summary>The default instances that the game's own code uses, on this thread.</summary>
    Public ReadOnly Property Forms() As Colour_Matching.My.MyProject.MyForms
        Get
            Return Colour_Matching.My.MyProject.Forms
        End Get
    End Property
    Private answer As Func(Of Form, Boolean)

    Public Sub Play(ByVal body As Action, Optional ByVal dialogs As Func(Of Form, Boolean) = Nothing, Optional ByVal started As Boolean = True, Optional ByVal saved As Boolean = False)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     ' Two timers: one answers a dialog, and the other still closes the
                                     ' message boxes that the answer opens.
                                     Dim boxes As New System.Windows.Forms.Timer With {.Interval = 50}
                                     Dim others As New System.Windows.Forms.Timer With {.Interval = 50}
                                     Try
                                         NewGame(started, saved)
                                         answer = dialogs
                                         AddHandler boxes.Tick, AddressOf CloseMessageBoxes
                                         AddHandler others.Tick, AddressOf AnswerDialogs
                                         boxes.Start()
                                         others.Start()
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         boxes.Dispose()
                                         others.Dispose()
                                         For Each form As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                             form.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The game's shared state as a new run of the program holds it.</summary>
    Private Sub NewGame(ByVal started As Boolean, ByVal saved As Boolean)
        Messages.Clear()
        For Each field As FieldInfo In GetType(levels).GetFields()
            If field.FieldType Is GetType(Integer) Then field.SetValue(Nothing, 0)
        Next
        Form1.levelCap = 20
        Form1.skillPoint = 0
        Form1.reservedExperience = 0
        For n As Integer = 1 To 20
            GetType(Form1).GetField("ach" & n & "_Show").SetValue(Nothing, 0)
        Next
        Shop.pbScoreGain = 0
        Shop.pbGameExperience = 0
        Shop.pbScorePercent = 1
        Shop.pbExperiencePercent = 1
        Shop.tempTimeReviver = 0
        Shop.tempEnhTimeReviver = 0
        Shop.tempSuperTimeReviver = 0
        If saved Then CMData.My.Settings.Reload() Else CMData.My.Settings.Reset()
        If started Then Forms.Form1.Show()
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
                form.Close()
            End If
        Next
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            If form.Visible AndAlso form.Modal AndAlso form.GetType().Name <> "MessageBoxForm" AndAlso answer IsNot Nothing AndAlso answer(form) Then
                form.Close()
            End If
        Next
    End Sub

    ''' <summary>Raises a mouse or click event as Windows Forms does, through the control's OnName.</summary>
    Public Sub Raise(ByVal target As Control, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        If e Is Nothing Then e = New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)
        Dim method As MethodInfo = Nothing
        Dim type As Type = target.GetType()
        While method Is Nothing
            method = type.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            type = type.BaseType
        End While
        method.Invoke(target, {e})
    End Sub

    ''' <summary>Lets the form's timers run until the condition holds, for three seconds at the most.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Date.Now.AddSeconds(3)
        While Not condition() And Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ''' <summary>Plays a run that sets the game up, then saves it from the side panel.</summary>
    Public Sub SaveGame(ByVal setUp As Action)
        Play(Sub()
                 setUp()
                 Forms.Form1.GetValues()
                 Forms.Form1.Button10.PerformClick()
                 Forms.Form1.Button14.PerformClick()
             End Sub)
    End Sub

    ''' <summary>Answers Yes in the reset dialog that a change of mode opens.</summary>
    Public Function Yes(ByVal dialog As Form) As Boolean
        CType(dialog, reset).OK_Button.PerformClick()
        Return False
    End Function

    ''' <summary>Leaves the experience bar one short of full, so that the next right answer fills it.</summary>
    Public Sub FillBarButOne()
        levels.currentExperience = levels.experience_required - 1
        Forms.Form1.GetValues()
    End Sub

    Public Function RightButton() As Button
        For Each button As Button In Forms.Form1.Panel1.Controls
            If button.BackColor = Forms.Form1.Panel9.BackColor Then Return button
        Next
        Return Nothing
    End Function

    Public Function WrongButton() As Button
        For Each button As Button In Forms.Form1.Panel1.Controls
            If button.BackColor <> Forms.Form1.Panel9.BackColor Then Return button
        Next
        Return Nothing
    End Function

End Module
