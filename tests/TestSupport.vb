<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' How the tests start the program and act as its user: the main window on a fresh copy of the
''' sample catalogue, clicks on the chassis picture, and answers to the windows that it opens modally.
''' </summary>
Module TestSupport

    ' The main window as the program creates it, in a folder of its own that holds a fresh copy of
    ' hardware.mdb and is the working folder, as the program expects.
    Function NewChassis() As Form_Chassis
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "hardware.mdb"), Path.Combine(folder, "hardware.mdb"))
        Directory.SetCurrentDirectory(folder)
        Dim chassis As New Form_Chassis
        chassis.Show()
        Application.DoEvents()
        Return chassis
    End Function

    ' Once the next modal window is up, answers it on the UI thread as a user would.
    Sub WhenModal(ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim modal As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                                   If modal Is Nothing Then Return
                                   timer.Stop()
                                   answer(modal)
                               End Sub
        timer.Start()
    End Sub

    ' Once the next modal window is up, clicks its button of that text (a message box's Yes, a dialog's Save).
    Sub WhenModalClick(ByVal buttonText As String)
        WhenModal(Sub(modal) ClickButton(modal, buttonText))
    End Sub

    ' Clicks the button of that text in a window.
    Sub ClickButton(ByVal window As Form, ByVal buttonText As String)
        AllControls(window).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = buttonText).PerformClick()
    End Sub

    Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ' A left click on a slot of the chassis picture.
    Sub ClickSlot(ByVal slot As Control)
        RaiseMouse(slot, "OnMouseClick", 5, 5)
    End Sub

    ' Hands a control the left-button mouse event that its handler of that name takes, at x, y.
    Sub RaiseMouse(ByVal target As Control, ByVal handler As String, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ' A click on a cell of a grid on show: the mouse-down and mouse-up that a user's click gives it.
    Sub ClickCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        Dim cell As Rectangle = grid.GetCellDisplayRectangle(column, row, False)
        For Each handler As String In {"OnMouseDown", "OnMouseUp"}
            RaiseMouse(grid, handler, cell.X + 5, cell.Y + 5)
        Next
    End Sub

    ' A key that a user presses while a control has the focus, handed on as the message loop does: to the
    ' key handling of the control and its form first, then to the control itself.
    Sub PressKey(ByVal target As Control, ByVal key As Keys)
        target.Focus()
        Dim msg As Message = Message.Create(target.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        If Not target.PreProcessMessage(msg) Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {msg})
    End Sub

    ' Clicks a grid's new (*) row and types each value into the cell of the column that shows that field
    ' (given as field, value, ...), as a user does, leaving the row open.
    Sub TypeNewRow(ByVal grid As DataGridView, ByVal ParamArray cells() As String)
        Application.DoEvents()
        ClickCell(grid, 0, grid.NewRowIndex)
        Dim row As DataGridViewRow = grid.CurrentRow
        For i As Integer = 0 To cells.Length - 1 Step 2
            Dim field As String = cells(i)
            grid.CurrentCell = row.Cells.Cast(Of DataGridViewCell).First(Function(cell) cell.OwningColumn.DataPropertyName = field)
            grid.BeginEdit(True)
            grid.EditingControl.Text = cells(i + 1)
        Next
    End Sub

    ' Fits a compute module with these values, chosen beside it, into a slot through Add Module.
    Sub FitBlade(ByVal chassis As Form_Chassis, ByVal slot As Integer, ByVal model As String, ByVal processor As String, ByVal processors As Integer, ByVal memory As String, ByVal dimms As Integer, ByVal mezzanine As String)
        chassis.blade_slot.SelectedItem = slot
        chassis.blade_model.SelectedValue = model
        chassis.blade_processor.SelectedValue = processor
        chassis.blade_processor_quantity.SelectedItem = processors
        chassis.blade_memory_model.SelectedValue = memory
        chassis.blade_memory_quantity.SelectedItem = dimms
        chassis.mezz_card.SelectedValue = mezzanine
        chassis.blade_add.PerformClick()
    End Sub

    ' The models that the main window's compute module list offers.
    Function ListedBlades(ByVal chassis As Form_Chassis) As IEnumerable(Of String)
        Return chassis.blade_model.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("MODEL")))
    End Function

    ' Whether a slot shows the picture of a filled slot.
    Function LooksFilled(ByVal slot As Control) As Boolean
        Return CType(slot.BackgroundImage, Bitmap).GetPixel(0, 0).ToArgb() = Color.SteelBlue.ToArgb()
    End Function

End Module
