''' <summary>
''' Records grade rows for school courses: the user picks a course, enters four grades that must
''' each be A, B or C, and appends the row to six parallel list boxes. Choosing a course shows its
''' image and enables the grade boxes. Each grade box validates its own text, uppercases it, moves
''' focus to the next box and recomputes whether adding is allowed. The counter n numbers the rows.
''' The new-entry button clears only the inputs and keeps n and the lists, while the restart button
''' also resets n and empties every list.
''' </summary>
Public Class frmingreso

    ''' <summary>
    ''' Row counter shown in lstn. It is incremented before each add, so the first row is 1, and
    ''' only btnreiniciar sets it back to 0.
    ''' </summary>
    Dim n As Integer
    ''' <summary>
    ''' Indexes 0 to 11 each show a different resource image, enable all four grade boxes and focus
    ''' the first. Index -1, which the reset buttons set, matches no branch, so selecting nothing
    ''' leaves the image and boxes as they were.
    ''' </summary>
    Private Sub cbocurso_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbocurso.SelectedIndexChanged
        If cbocurso.SelectedIndex = 0 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Arte_y_Cultura
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 1 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Ciencia_y_Tecnología
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 2 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.CCSS
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 3 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Comunicación
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 4 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.DPCC
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 5 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Educación_Física
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 6 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Educación_para_el_Trabajo
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 7 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Religión
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 8 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Chino
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 9 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Inglés
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 10 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Informática
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        ElseIf cbocurso.SelectedIndex = 11 Then
            piccurso.Visible = True
            piccurso.Image = My.Resources.Matemática
            txtn1.Enabled = True
            txtn2.Enabled = True
            txtn3.Enabled = True
            txtn4.Enabled = True
            txtn1.Select()
        End If
    End Sub


    ''' <summary>
    ''' Empty text skips validation but still reaches the button check, which matters because every
    ''' Clear() call raises this event again. Typing "b" fails none of the tests: it becomes "B" and
    ''' focus jumps to txtn2, so a second keystroke lands there and not here. Pasted text such as
    ''' "AB" fails the comparison and is rejected.
    ''' </summary>
    Private Sub txtn1_TextChanged(sender As Object, e As EventArgs) Handles txtn1.TextChanged
        If txtn1.Text = "" Then
        ElseIf UCase(txtn1.Text) = "A" Or UCase(txtn1.Text) = "B" Or UCase(txtn1.Text) = "C" Then
            ' Assigning Text raises TextChanged again. On that nested pass the text is already
            ' uppercase, so it only re-selects txtn2 and recomputes the button.
            txtn1.Text = UCase(txtn1.Text)
            txtn2.Select()
        Else
            ' The invalid text stays in the box while the message is open. The Clear() that
            ' follows triggers a pass through the empty branch, which disables the add button.
            MsgBox("La evaluación es de A, B o C", MsgBoxStyle.Critical, "Error")
            txtn1.Clear()
            txtn1.Select()
        End If
        ' Invalid entries are always cleared, so all four boxes being non-empty means each holds
        ' A, B or C.
        btnagregar.Enabled = txtn1.Text <> "" And txtn2.Text <> "" And txtn3.Text <> "" And txtn4.Text <> ""
    End Sub

    ''' <summary>
    ''' Same rules as txtn1, but focus moves on to txtn3.
    ''' </summary>
    Private Sub txtn2_TextChanged(sender As Object, e As EventArgs) Handles txtn2.TextChanged
        If txtn2.Text = "" Then
        ElseIf UCase(txtn2.Text) = "A" Or UCase(txtn2.Text) = "B" Or UCase(txtn2.Text) = "C" Then
            txtn2.Text = UCase(txtn2.Text)
            txtn3.Select()
        Else
            MsgBox("La evaluación es de A, B o C", MsgBoxStyle.Critical, "Error")
            txtn2.Clear()
            txtn2.Select()
        End If
        btnagregar.Enabled = txtn1.Text <> "" And txtn2.Text <> "" And txtn3.Text <> "" And txtn4.Text <> ""
    End Sub

    ''' <summary>
    ''' Same rules as txtn1, but focus moves on to txtn4.
    ''' </summary>
    Private Sub txtn3_TextChanged(sender As Object, e As EventArgs) Handles txtn3.TextChanged
        If txtn3.Text = "" Then
        ElseIf UCase(txtn3.Text) = "A" Or UCase(txtn3.Text) = "B" Or UCase(txtn3.Text) = "C" Then
            txtn3.Text = UCase(txtn3.Text)
            txtn4.Select()
        Else
            MsgBox("La evaluación es de A, B o C", MsgBoxStyle.Critical, "Error")
            txtn3.Clear()
            txtn3.Select()
        End If
        btnagregar.Enabled = txtn1.Text <> "" And txtn2.Text <> "" And txtn3.Text <> "" And txtn4.Text <> ""
    End Sub

    ''' <summary>
    ''' Last grade box, so a valid grade does not move focus anywhere.
    ''' </summary>
    Private Sub txtn4_TextChanged(sender As Object, e As EventArgs) Handles txtn4.TextChanged
        If txtn4.Text = "" Then
        ElseIf UCase(txtn4.Text) = "A" Or UCase(txtn4.Text) = "B" Or UCase(txtn4.Text) = "C" Then
            txtn4.Text = UCase(txtn4.Text)
        Else
            MsgBox("La evaluación es de A, B o C", MsgBoxStyle.Critical, "Error")
            txtn4.Clear()
            txtn4.Select()
        End If
        btnagregar.Enabled = txtn1.Text <> "" And txtn2.Text <> "" And txtn3.Text <> "" And txtn4.Text <> ""
    End Sub

    ''' <summary>
    ''' Appends exactly one item to each of the six lists, so a given index refers to the same row
    ''' in all of them. The inputs are not cleared and the button stays enabled, so a second click
    ''' adds a duplicate row with the next number.
    ''' </summary>
    Private Sub btnagregar_Click(sender As Object, e As EventArgs) Handles btnagregar.Click
        n = n + 1
        lstn.Items.Add(n)
        lstcurso.Items.Add(cbocurso.Text)
        lstn1.Items.Add(txtn1.Text)
        lstn2.Items.Add(txtn2.Text)
        lstn3.Items.Add(txtn3.Text)
        lstn4.Items.Add(txtn4.Text)
    End Sub

    ''' <summary>
    ''' Clears the inputs for the next row but keeps n and the existing rows, so numbering
    ''' continues. Each Clear() re-runs the matching TextChanged handler, and the final line
    ''' disables the add button either way.
    ''' </summary>
    Private Sub btnnuevo_Click(sender As Object, e As EventArgs) Handles btnnuevo.Click
        cbocurso.SelectedIndex = -1
        cbocurso.Text = "Seleccionar curso:"
        txtn1.Clear()
        txtn2.Clear()
        txtn3.Clear()
        txtn4.Clear()
        txtn1.Enabled = False
        txtn2.Enabled = False
        txtn3.Enabled = False
        txtn4.Enabled = False
        piccurso.Visible = False
        btnagregar.Enabled = False
    End Sub

    ''' <summary>
    ''' Does the same input reset as btnnuevo, then zeroes n and empties all six lists together so
    ''' they stay aligned and the next row is numbered 1.
    ''' </summary>
    Private Sub btnreiniciar_Click(sender As Object, e As EventArgs) Handles btnreiniciar.Click
        cbocurso.SelectedIndex = -1
        cbocurso.Text = "Seleccionar curso:"
        txtn1.Clear()
        txtn2.Clear()
        txtn3.Clear()
        txtn4.Clear()
        txtn1.Enabled = False
        txtn2.Enabled = False
        txtn3.Enabled = False
        txtn4.Enabled = False
        piccurso.Visible = False
        btnagregar.Enabled = False
        n = 0
        lstn.Items.Clear()
        lstcurso.Items.Clear()
        lstn1.Items.Clear()
        lstn2.Items.Clear()
        lstn3.Items.Clear()
        lstn4.Items.Clear()
    End Sub

    Private Sub btnsalir_Click(sender As Object, e As EventArgs) Handles btnsalir.Click
        ' The form closes only on Yes. Choosing No leaves every control and list as it was.
        If MsgBox("¿Estás seguro/a de salir?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Salir") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
