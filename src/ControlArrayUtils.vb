''' <summary>
''' Gathers the form's numbered labels into an array in index order.
''' </summary>
Public Module ControlArrayUtils
    ''' <summary>
    ''' Returns the labels named prefix &amp; 0, prefix &amp; 1, ... for as long as the numbers run
    ''' on, so element i is the label whose name ends in i.
    ''' </summary>
    Public Function getControlArray(frm As Form, prefix As String) As Label()
        Dim labels As New List(Of Label)
        While frm.Controls.ContainsKey(prefix & labels.Count)
            labels.Add(frm.Controls(prefix & labels.Count))
        End While
        Return labels.ToArray()
    End Function
End Module
