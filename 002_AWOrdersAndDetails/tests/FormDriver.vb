''' <summary>Drives a form as a user does: shows it, clicks its navigator, types into its controls
''' and answers its message boxes (Mono's MessageBox is a form with real buttons).</summary>
Friend Module FormDriver

    Private ReadOnly m_DialogKeys As New DialogKeys()

    Friend Function Open(Of T As {Form, New})() As T
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Application.RemoveMessageFilter(m_DialogKeys)
        Application.AddMessageFilter(m_DialogKeys)
        Dim form As New T()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Friend Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Friend Sub Click(ByVal form As Form, ByVal navigator As String, ByVal item As String)
        Find(Of BindingNavigator)(form, navigator).Items(item).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a grid cell with the X mouse, as a user does.</summary>
    Friend Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As String)
        Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(grid.Columns(column).Index, row, True)
        Xdotool(grid, New Drawing.Point(cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2), "click 1")
    End Sub

    ''' <summary>Clicks a grid cell and types into it and the cells after it, with Tab between them.</summary>
    Friend Sub TypeInCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As String, ByVal ParamArray texts As String())
        ClickCell(grid, row, column)
        For i As Integer = 0 To texts.Length - 1
            If i > 0 Then Xdotool(grid, Nothing, "key Tab")
            Xdotool(grid, Nothing, String.Format("type ""{0}""", texts(i)))
        Next
    End Sub

    ''' <summary>Clicks a field, types its new text over the old and, unless told to stay, moves on to
    ''' the next field, as a user does.</summary>
    Friend Sub TypeInField(ByVal form As Form, ByVal name As String, ByVal text As String, Optional ByVal moveOn As Boolean = True)
        Dim box As TextBox = Find(Of TextBox)(form, name)
        Xdotool(box, New Drawing.Point(box.Width \ 2, box.Height \ 2), "click 1")
        box.SelectAll()
        Xdotool(box, Nothing, String.Format("type ""{0}""", text))
        If moveOn Then
            form.SelectNextControl(box, True, True, True, True)
            Application.DoEvents()
        End If
    End Sub

    ' Runs an xdotool command, at a point of the control where one is given, and lets the form handle it.
    Private Sub Xdotool(ByVal control As Control, ByVal point As Nullable(Of Drawing.Point), ByVal command As String)
        If point.HasValue Then
            Dim screen As Drawing.Point = control.PointToScreen(point.Value)
            command = String.Format("mousemove --sync {0} {1} {2}", screen.X, screen.Y, command)
        End If
        Process.Start("xdotool", command).WaitForExit()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ' Mono's DoEvents, the tests' message loop, skips the key preprocessing of Application.Run that
    ' hands a key such as Tab to the form and the grid: a message filter does it here.
    Private Class DialogKeys
        Implements IMessageFilter

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Dim target As Control = Control.FromHandle(m.HWnd)
            Return m.Msg = &H100 AndAlso target IsNot Nothing AndAlso _
                target.PreProcessControlMessage(m) = PreProcessControlState.MessageProcessed
        End Function
    End Class

    ''' <summary>Runs action; each message box it opens is answered with answer. Returns their texts.</summary>
    Friend Function Answering(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer()
        timer.Interval = 50
        AddHandler timer.Tick, _
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToArray()
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                    box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = answer.ToString()).PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
