''' <summary>
''' Shared steps of the tests: the form as a user fills it, a click that closes its message boxes,
''' and reflection on the form's private rule methods and range fields.
''' </summary>
Module Helpers
    Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' Form1 shown and filled with one good box score: 30 minutes, FG 8 of 17, 3P 2 of 6, FT 4 of
    ''' 5, ORB 2, RB 7, AST 5, TO 2, STL 1, BLK 0, PF 3, 22 points, potential 3, position SG.
    ''' </summary>
    Function ShownForm() As Form1
        Dim f As New Form1
        f.Show()
        Dim boxes = {f.txtTime, f.txtHitAll, f.txtShotAll, f.txtHit3P, f.txt3PAll, f.txtFTHit, f.txtFTAll,
                     f.txtORB, f.txtRBAll, f.txtAss, f.txtTO, f.txtSteal, f.txtSB, f.txtFoul, f.txtScore}
        Dim values = "30 8 17 2 6 4 5 2 7 5 2 1 0 3 22".Split(" "c)
        For i = 0 To boxes.Length - 1
            boxes(i).Text = values(i)
        Next
        f.ComboBox2.SelectedItem = "3"
        f.cboxLocation.SelectedItem = "SG"
        Return f
    End Function

    ''' <summary>
    ''' Clicks 模拟技能 and returns the texts of the message boxes that the click showed, each closed
    ''' as soon as it opens.
    ''' </summary>
    Function Click(f As Form1) As List(Of String)
        Dim messages As New List(Of String)
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each open In Application.OpenForms.Cast(Of Form).ToArray()
                        If Not TypeOf open Is Form1 Then
                            messages.Add(open.GetType().GetField("msgbox_text", Hidden).GetValue(open))
                            open.Close()
                        End If
                    Next
                End Sub
            closer.Start()
            f.btnEstimate.PerformClick()
        End Using
        Return messages
    End Function

    Function Field(f As Form1, name As String) As Object
        Return GetType(Form1).GetField(name, Hidden).GetValue(f)
    End Function

    ''' <summary>The ranges that the rules set for the named ratings, each as "Min-Max".</summary>
    Function Ranges(f As Form1, ratings As String) As String
        Return String.Join(" ", ratings.Split(" "c).Select(Function(r) Field(f, r & "Min") & "-" & Field(f, r & "Max")))
    End Function

    ''' <summary>Sets the form's fields, name and value in turn, then runs one of its methods.</summary>
    Sub Run(f As Form1, method As String, ParamArray namesAndValues() As Object)
        For i = 0 To namesAndValues.Length - 1 Step 2
            Dim target = GetType(Form1).GetField(namesAndValues(i), Hidden)
            target.SetValue(f, Convert.ChangeType(namesAndValues(i + 1), target.FieldType))
        Next
        GetType(Form1).GetMethod(method, Hidden).Invoke(f, Nothing)
    End Sub
End Module
