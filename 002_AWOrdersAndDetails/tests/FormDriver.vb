''' <summary>Drives a form as a user does: shows it, clicks its navigator, types into its controls
''' and answers its message boxes (Mono's MessageBox is a form with real buttons).</summary>
Friend Module FormDriver

    Friend Function Open(Of T As {Form, New})() As T
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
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

    ''' <summary>Clicks a grid cell and types into it with the X keyboard, as a user does.</summary>
    Friend Sub TypeInCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As String, ByVal text As String)
        Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(grid.Columns(column).Index, row, True)
        Dim point As Drawing.Point = grid.PointToScreen(New Drawing.Point(cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2))
        Process.Start("xdotool", String.Format("mousemove --sync {0} {1} click 1 sleep 0.2 type ""{2}""", point.X, point.Y, text)).WaitForExit()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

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
