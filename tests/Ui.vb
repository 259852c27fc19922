''' <summary>
''' Shows Form1 as the program does, reads and closes the message boxes it brings up, and finds what its
''' ribbon shows on screen.
''' </summary>
Friend Class Ui
    Implements IDisposable

    Public ReadOnly Form As New Form1
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly closer As New Timer With {.Interval = 50}

    Public Sub New()
        AddHandler Me.closer.Tick, AddressOf Me.Closer_Tick
        Me.closer.Start()
        Me.Form.Show()
        Me.Pump(Function() True)
    End Sub

    Public ReadOnly Property Tabs As TabControl
        Get
            Return Me.Form._Form1_Toolbars_Dock_Area_Top.Controls.OfType(Of TabControl)().Single()
        End Get
    End Property

    Public ReadOnly Property SelectedKey As String
        Get
            Return Me.Form.tbrMain.Ribbon.SelectedTab.Key
        End Get
    End Property

    Public Function Children(Of T As Form)() As T()
        Return Me.Form.MdiChildren.OfType(Of T)().ToArray()
    End Function

    ' The message Form1 shows when the ribbon selects the tab of this key.
    Public Shared Function TabMessage(key As String) As String
        Return String.Format("Me.tbrMain.Ribbon.SelectedTab: {0} {1}e.Tab: {0}", key, Environment.NewLine)
    End Function

    ' The tool shown with this caption anywhere in the main ribbon, drop-downs and application menu included.
    Public Function Tool(caption As String) As ToolStripItem
        Return Descendants(Me.Form._Form1_Toolbars_Dock_Area_Top).OfType(Of ToolStrip)() _
            .SelectMany(Function(strip) Items(strip.Items)).First(Function(item) item.Text = caption)
    End Function

    ' Clicks the middle of a control with the mouse, as a user does.
    Public Sub Click(control As Control)
        Dim point = control.PointToScreen(New Drawing.Point(control.Width \ 2, control.Height \ 2))
        Diagnostics.Process.Start("xdotool", String.Format("mousemove {0} {1} click 1", point.X, point.Y)).WaitForExit()
    End Sub

    ' Lets the forms handle their messages until the condition holds, for three seconds at most.
    Public Function Pump(condition As Func(Of Boolean)) As Boolean
        Dim until = DateTime.Now.AddSeconds(3)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop Until condition() OrElse DateTime.Now > until
        Return condition()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Me.Form.Close()
        Me.Form.Dispose()
        Me.closer.Dispose()
    End Sub

    Private Sub Closer_Tick(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Me.Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub

    Private Shared Function Descendants(control As Control) As IEnumerable(Of Control)
        Return control.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(Descendants(child)))
    End Function

    Private Shared Function Items(collection As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return collection.Cast(Of ToolStripItem)().SelectMany(
            Function(item) If(TypeOf item Is ToolStripDropDownItem, {item}.Concat(Items(DirectCast(item, ToolStripDropDownItem).DropDownItems)), {item}))
    End Function
End Class
