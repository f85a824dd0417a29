Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the programs' forms the way a user does: finds controls by name, types, clicks, and
''' answers the message boxes that a click opens.
''' </summary>
Module Ui

    Function Ctl(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Function Text(form As Form, name As String) As String
        Return Ctl(Of Control)(form, name).Text
    End Function

    Function Value(form As Form, name As String) As Double
        Return CDbl(Text(form, name))
    End Function

    Sub Enter(form As Form, ParamArray nameValuePairs() As String)
        For i As Integer = 0 To nameValuePairs.Length - 1 Step 2
            Ctl(Of Control)(form, nameValuePairs(i)).Text = nameValuePairs(i + 1)
        Next
    End Sub

    Sub Check(form As Form, name As String)
        Ctl(Of RadioButton)(form, name).Checked = True
    End Sub

    ''' <summary>Brings up the tab page that holds the control, as a user picks its tab, and returns the page.</summary>
    Function ShowTabOf(form As Form, name As String) As TabPage
        Dim page = Ctl(Of Control)(form, name).Parent
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        Return CType(page, TabPage)
    End Function

    ''' <summary>Clicks the button and returns the text of every message box the click showed, each closed with OK.</summary>
    Function Click(form As Form, name As String) As List(Of String)
        Dim messages As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If box.GetType().Name = "MessageBoxForm" Then
                        messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            Ctl(Of Button)(form, name).PerformClick()
        Finally
            closer.Dispose()
        End Try
        Return messages
    End Function

    ''' <summary>Puts a program's shared module back to its values at start (every field zero or Nothing).</summary>
    Sub ResetModule(anyTypeOfProgram As Type, moduleName As String)
        Dim shared_ = anyTypeOfProgram.Assembly.GetType(anyTypeOfProgram.Namespace & "." & moduleName)
        For Each field In shared_.GetFields(BindingFlags.Public Or BindingFlags.Static)
            field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
        Next
    End Sub

    ''' <summary>Shows a new form of the given type, runs the test on it, and closes it.</summary>
    Sub WithForm(Of T As {Form, New})(test As Action(Of T))
        Dim form As New T()
        form.Show()
        Try
            test(form)
        Finally
            form.Dispose()
        End Try
    End Sub
End Module
