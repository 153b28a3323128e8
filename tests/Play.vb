''' <summary>
''' Drives the real frmBoard the way a player does: presses its buttons and menu items, clicks
''' its cups and answers the message boxes that a move raises.
''' </summary>
Module Play
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Function NewBoard() As frmBoard
        Dim form As New frmBoard()
        form.Show()
        Return form
    End Function

    ''' <summary>The control or menu item of that name, as the form holds it.</summary>
    Function Find(form As Form, name As String) As Object
        Return form.GetType().GetProperty(name, Hidden).GetValue(form)
    End Function

    ''' <summary>PerformClick on the button or menu item of that name.</summary>
    Sub Press(form As Form, name As String)
        Find(form, name).PerformClick()
    End Sub

    Function Cup(form As Form, i As Integer) As Label
        Return Find(form, "lblCup" & i)
    End Function

    Function CupTexts(form As Form) As String()
        Return Enumerable.Range(0, 12).Select(Function(i) Cup(form, i).Text).ToArray()
    End Function

    Function EnabledCups(form As Form) As Integer()
        Return Enumerable.Range(0, 12).Where(Function(i) Cup(form, i).Enabled).ToArray()
    End Function

    ''' <summary>
    ''' Clicks the cups in turn (a label has no public click) and returns the texts of the message
    ''' boxes the moves raised. MessageBox.Show is modal, so a timer closes each box as it opens;
    ''' Mono's box is a form in Application.OpenForms that keeps its text in msgbox_text.
    ''' </summary>
    Function Sow(form As Form, ParamArray cups As Integer()) As List(Of String)
        Dim messages As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Message from Oware").ToArray()
                    messages.Add(box.GetType().GetField("msgbox_text", Hidden).GetValue(box))
                    box.Close()
                Next
            End Sub
        closer.Start()
        For Each i In cups
            GetType(Control).GetMethod("OnClick", Hidden).Invoke(Cup(form, i), {EventArgs.Empty})
        Next
        closer.Stop()
        Return messages
    End Function

    ''' <summary>
    ''' Sets the form's own board, and the seeds each side has banked, for positions that no short
    ''' line of play reaches.
    ''' </summary>
    Sub SetPosition(form As frmBoard, seeds As Integer(), Optional north As Integer = 0, Optional south As Integer = 0)
        seeds.CopyTo(CType(GetType(frmBoard).GetField("board", Hidden).GetValue(form), Integer()), 0)
        GetType(frmBoard).GetField("NScore", Hidden).SetValue(form, north)
        GetType(frmBoard).GetField("SScore", Hidden).SetValue(form, south)
    End Sub
End Module

''' <summary>Opens a new board before each test and closes every window after it.</summary>
<Apartment(Threading.ApartmentState.STA)>
Public MustInherit Class BoardTest
    Protected form As frmBoard

    <SetUp>
    Public Sub OpenBoard()
        form = NewBoard()
    End Sub

    <TearDown>
    Public Sub CloseWindows()
        For Each open In Application.OpenForms.Cast(Of Form).ToArray()
            open.Close()
        Next
    End Sub
End Class
