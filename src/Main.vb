Option Explicit On
Option Strict On

Imports System.IO
Public Class Main

    ''' <summary>
    ''' These values are shared by all four forms. Each Calculate method overwrites the fields of
    ''' the forms it did not read from.
    ''' </summary>
    Dim R1 As Double
    Dim L1 As Double
    Dim R2 As Double
    Dim R3 As Double
    Dim C3 As Double
    Dim R4 As Double
    Dim R5 As Double
    Dim C6 As Double
    Dim R6 As Double
    Dim R7 As Double
    Dim L8 As Double
    Dim R8 As Double
    Dim ErrorMessage As String
    Dim RunCalculation As Boolean
    Dim SelectedRB As Integer
    Dim ResourceFilePathPrefix As String

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting Checked here raises RB_Circuit1_CheckedChanged. That sets SelectedRB to 1 and
        ' locks the other forms, so Calculate works before the user touches a radio button.
        RB_Circuit1.Checked = True
        If Debugger.IsAttached Then
            ' Under the debugger the resources folder is looked for two folders above the startup
            ' folder, not beside the executable.
            ResourceFilePathPrefix = Path.GetFullPath(Application.StartupPath + "\..\..\resources\")
        Else
            ResourceFilePathPrefix = Application.StartupPath + "\resources\"
        End If
    End Sub
    ''' <summary>
    ''' Collects every invalid field into ErrorMessage and shows them in one box. It relies on the
    ''' caller resetting ErrorMessage and RunCalculation first. A rejected field keeps its previous
    ''' value, but RunCalculation = False stops the calculation from using it.
    ''' </summary>
    Private Sub Check1()
        If IsNumeric(TB_R1.Text) = True Then
            R1 = CDbl(TB_R1.Text)
        Else
            ErrorMessage += "R1 must be a vaid number " + vbNewLine
            RunCalculation = False
        End If
        If IsNumeric(TB_L1.Text) = True Then
            L1 = CDbl(TB_L1.Text)
        Else
            ErrorMessage += "L1 must be a valid number" + vbNewLine
            RunCalculation = False
        End If
        If IsNumeric(TB_R2.Text) = True Then
            R2 = CDbl(TB_R2.Text)
        Else
            ErrorMessage += "R2 must be a valid number" + vbNewLine
            RunCalculation = False
        End If
        If RunCalculation = False Then
            MessageBox.Show(ErrorMessage, "Error - Equivalent Circuits")
        End If
    End Sub
    Private Sub Check2()
        If IsNumeric(tb_R3.Text) = True Then
            R3 = CDbl(tb_R3.Text)
        Else
            ErrorMessage += "R3 must be a valid number" + vbNewLine
            RunCalculation = False
        End If
        If IsNumeric(tb_C3.Text) = True Then
            C3 = CDbl(tb_C3.Text)
        Else
            ErrorMessage += "C3 must be a valid number" + vbNewLine
            RunCalculation = False
        End If
        If IsNumeric(tb_R4.Text) = True Then
            R4 = CDbl(tb_R4.Text)
        Else
            ErrorMessage += "R4 must be a valid number " + vbNewLine
            RunCalculation = False
        End If
        If RunCalculation = False Then
            MessageBox.Show(ErrorMessage, "Error - Equivalent Circuits")
        End If
    End Sub
    Private Sub Check3()
        If IsNumeric(tb_R5.Text) = True Then
            R5 = CDbl(tb_R5.Text)
        Else
            ErrorMessage += "R5 must be a valid number " + vbNewLine
            RunCalculation = False
        End If
        If IsNumeric(tb_C6.Text) = True Then
            C6 = CDbl(tb_C6.Text)
        Else
            ErrorMessage += "C6 must be a valid number " + vbNewLine
            RunCalculation = False
        End If
        If IsNumeric(tb_R6.Text) = True Then
            R6 = CDbl(tb_R6.Text)
        Else
            ErrorMessage += "R6 must be a valid number" + vbNewLine
            RunCalculation = False
        End If
        If RunCalculation = False Then
            MessageBox.Show(ErrorMessage, "Error - Equivalent Circuits")
        End If
    End Sub
    Private Sub Check4()
        If IsNumeric(tb_R7.Text) = True Then
            R7 = CDbl(tb_R7.Text)
        Else
            ErrorMessage += "R7 must be a valid number " + vbNewLine
            RunCalculation = False
        End If
        If IsNumeric(tb_L8.Text) = True Then
            L8 = CDbl(tb_L8.Text)
        Else
            ErrorMessage += "L8 must be a valid number" + vbNewLine
            RunCalculation = False
        End If
        If IsNumeric(tb_R8.Text) = True Then
            R8 = CDbl(tb_R8.Text)
        Else
            ErrorMessage += "R8 must be a valid number " + vbNewLine
            RunCalculation = False
        End If
        If RunCalculation = False Then
            MessageBox.Show(ErrorMessage, "Error - Equivalent Circuits")
        End If

    End Sub
    ''' <summary>
    ''' Converts the first form into the other three. R3 and C3 come out negative, so the derived
    ''' circuits use negative components. Example: R1=10, L1=1, R2=10 gives R3=-10, C3=-0.01, R4=5,
    ''' R5=10, R6=-5, C6=-0.01, R7=5, R8=5, L8=0.25.
    ''' </summary>
    Private Sub Calculate1()
        ' If any input failed the check, nothing is recomputed and every box keeps its current
        ' text.
        If RunCalculation = True Then
            R3 = -R1
            C3 = -L1 / R1 / R1
            R4 = 1.0 / ((1.0 / R1) + (1.0 / R2))
            ' Order matters. R5, R6 and C6 read the R3 and R4 set just above, and R7, R8 and L8
            ' read R5, R6 and C6. A zero divisor gives Infinity or NaN in the boxes rather than an
            ' exception.
            R5 = 1.0 / ((1.0 / R3) + (1.0 / R4))
            R6 = R4 / (1.0 + R3 / R4)
            C6 = C3 * ((1.0 + R3 / R4) ^ 2)
            R7 = R5 + R6
            R8 = -R6
            L8 = -C6 * (R6 ^ 2)

            tb_R3.Text = R3.ToString()
            tb_C3.Text = C3.ToString()
            tb_R4.Text = R4.ToString()
            tb_R5.Text = R5.ToString()
            tb_R6.Text = R6.ToString()
            tb_C6.Text = C6.ToString()
            tb_R7.Text = R7.ToString()
            tb_R8.Text = R8.ToString()
            tb_L8.Text = L8.ToString()
        End If
    End Sub
    Private Sub Calculate2()
        If RunCalculation = True Then
            R1 = -R3
            L1 = -C3 * (R3 ^ 2)
            ' This inverts R4 = R1 || R2 with R1 = -R3, so R2 ends up with the same expression as
            ' R5.
            R2 = 1.0 / ((1.0 / R3) + (1.0 / R4))
            R5 = 1.0 / ((1.0 / R3) + (1.0 / R4))
            R6 = R4 / (1.0 + R3 / R4)
            C6 = C3 * ((1.0 + R3 / R4) ^ 2)
            R7 = R5 + R6
            R8 = -R6
            L8 = -C6 * (R6 ^ 2)

            TB_R1.Text = R1.ToString()
            TB_L1.Text = L1.ToString()
            TB_R2.Text = R2.ToString()
            tb_R5.Text = R5.ToString()
            tb_R6.Text = R6.ToString()
            tb_C6.Text = C6.ToString()
            tb_R7.Text = R7.ToString()
            tb_R8.Text = R8.ToString()
            tb_L8.Text = L8.ToString()
        End If
    End Sub
    ''' <summary>
    ''' Inverse of the Calculate1 steps that lead to the third form. With R5=10 and R6=-5, the
    ''' factor (1 + R5/R6) is -1, which gives R3=-10, R4=5 and C3 equal to C6.
    ''' </summary>
    Private Sub Calculate3()
        If RunCalculation = True Then
            R3 = R5 * (1.0 + R5 / R6)
            C3 = C6 * 1.0 / ((1.0 + R5 / R6) ^ 2)
            R4 = R5 + R6
            R1 = -R3
            L1 = -C3 * (R3 ^ 2)
            R2 = 1.0 / ((1.0 / R3) + (1.0 / R4))
            R7 = R5 + R6
            R8 = -R6
            L8 = -C6 * (R6 ^ 2)
            TB_R1.Text = R1.ToString()
            TB_L1.Text = L1.ToString()
            TB_R2.Text = R2.ToString()
            tb_R3.Text = R3.ToString()
            tb_C3.Text = C3.ToString()
            tb_R4.Text = R4.ToString()
            tb_R7.Text = R7.ToString()
            tb_R8.Text = R8.ToString()
            tb_L8.Text = L8.ToString()
        End If
    End Sub
    Private Sub Calculate4()
        If RunCalculation = True Then
            ' R5 and R6 must be set before R3, C3 and R4, which read them. R5 = R7 + R8 follows
            ' from R7 = R5 + R6 and R8 = -R6.
            R5 = R7 + R8
            C6 = -L8 / (R8 ^ 2)
            R6 = -R8
            R3 = R5 * (1.0 + R5 / R6)
            C3 = C6 * 1.0 / ((1.0 + R5 / R6) ^ 2)
            R4 = R5 + R6
            R1 = -R3
            L1 = -C3 * (R3 ^ 2)
            R2 = 1.0 / ((1.0 / R3) + (1.0 / R4))
            TB_R1.Text = R1.ToString()
            TB_L1.Text = L1.ToString()
            TB_R2.Text = R2.ToString()
            tb_R3.Text = R3.ToString()
            tb_C3.Text = C3.ToString()
            tb_R4.Text = R4.ToString()
            tb_R5.Text = R5.ToString()
            tb_R6.Text = R6.ToString()
            tb_C6.Text = C6.ToString()
        End If
    End Sub
    Private Sub SetPanelBordersToFixedSingle()
        Pnl_Circuit1.BorderStyle = BorderStyle.FixedSingle
        Pnl_Circuit2.BorderStyle = BorderStyle.FixedSingle
        Pnl_Circuit3.BorderStyle = BorderStyle.FixedSingle
        Pnl_Circuit4.BorderStyle = BorderStyle.FixedSingle
    End Sub
    ''' <summary>
    ''' TabStop is cleared along with ReadOnly so that Tab skips the locked boxes. The
    ''' set_n_readwrite methods restore both for the selected form.
    ''' </summary>
    Private Sub SetAllTextBoxesToReadOnly()
        TB_R1.ReadOnly = True
        TB_R2.ReadOnly = True
        TB_L1.ReadOnly = True
        tb_R3.ReadOnly = True
        tb_C3.ReadOnly = True
        tb_R4.ReadOnly = True
        tb_R5.ReadOnly = True
        tb_C6.ReadOnly = True
        tb_R6.ReadOnly = True
        tb_R7.ReadOnly = True
        tb_R8.ReadOnly = True
        tb_L8.ReadOnly = True

        TB_R1.TabStop = False
        TB_R2.TabStop = False
        TB_L1.TabStop = False
        tb_R3.TabStop = False
        tb_C3.TabStop = False
        tb_R4.TabStop = False
        tb_R5.TabStop = False
        tb_C6.TabStop = False
        tb_R6.TabStop = False
        tb_R7.TabStop = False
        tb_L8.TabStop = False
        tb_R8.TabStop = False
    End Sub

    Private Sub set_1_readwrite()
        TB_R1.ReadOnly = False
        TB_R2.ReadOnly = False
        TB_L1.ReadOnly = False
        TB_R1.TabStop = True
        TB_R2.TabStop = True
        TB_L1.TabStop = True
    End Sub
    Private Sub set_2_readwrite()
        tb_R3.ReadOnly = False
        tb_C3.ReadOnly = False
        tb_R4.ReadOnly = False
        tb_R3.TabStop = True
        tb_C3.TabStop = True
        tb_R4.TabStop = True
    End Sub

    Private Sub set_3_readwrite()
        tb_R5.ReadOnly = False
        tb_C6.ReadOnly = False
        tb_R6.ReadOnly = False
        tb_R5.TabStop = True
        tb_C6.TabStop = True
        tb_R6.TabStop = True
    End Sub

    Private Sub set_4_readwrite()
        tb_R7.ReadOnly = False
        tb_R8.ReadOnly = False
        tb_L8.ReadOnly = False
        tb_R7.TabStop = True
        tb_L8.TabStop = True
        tb_R8.TabStop = True
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        'Closes the form
        Me.Close()
    End Sub

    Private Sub AboutEquivalentCircuitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutEquivalentCircuitToolStripMenuItem.Click
        'Opens new dialog box to write information about the program
        About.Show()
    End Sub

    Private Sub RB_Circuit1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Circuit1.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked. This test makes only the newly
        ' selected form reconfigure the panels.
        If RB_Circuit1.Checked = True Then
            'Removes any changes to border window
            SetPanelBordersToFixedSingle()
            'Sets the border style to none for the selected radio button
            Pnl_Circuit1.BorderStyle = BorderStyle.None
            'Set the selected radio button to 1
            SelectedRB = 1

            'Disable all fields that does not apply to the selected radio button
            SetAllTextBoxesToReadOnly()
            'Sets the fields for circuit 1 to editable
            set_1_readwrite()

        End If
    End Sub

    Private Sub RB_Circuit2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Circuit2.CheckedChanged
        If RB_Circuit2.Checked = True Then
            'Removes any changes to border window
            SetPanelBordersToFixedSingle()
            'Sets the border style to none for the selected radio button
            Pnl_Circuit2.BorderStyle = BorderStyle.None
            'Set the selected radio button to 2
            SelectedRB = 2
            'Disables all editing fields
            SetAllTextBoxesToReadOnly()
            'Enable fields that applies to circuit 2
            set_2_readwrite()

        End If
    End Sub

    Private Sub RB_Circuit3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Circuit3.CheckedChanged
        If RB_Circuit3.Checked = True Then
            'Removes any changes to border window
            SetPanelBordersToFixedSingle()
            'Sets the border style to none for the selected radio button
            Pnl_Circuit3.BorderStyle = BorderStyle.None
            'Set the selected radio button to 3
            SelectedRB = 3
            'Disables all editing fields
            SetAllTextBoxesToReadOnly()
            'Enables all fields that applies to circuit 3
            set_3_readwrite()

        End If
    End Sub

    Private Sub RB_Circuit4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Circuit4.CheckedChanged
        If RB_Circuit4.Checked = True Then
            'Removes any changes to border window
            SetPanelBordersToFixedSingle()
            'Sets the border style to none for the selected radio button
            Pnl_Circuit4.BorderStyle = BorderStyle.None
            'Set the selected radio button to 4
            SelectedRB = 4
            'Disables all editing fields
            SetAllTextBoxesToReadOnly()
            'Enables all fields that applies to circuit 4
            set_4_readwrite()
        End If
    End Sub

    ''' <summary>
    ''' ErrorMessage and RunCalculation must be reset before the Check method runs, or errors from
    ''' an earlier click would carry over.
    ''' </summary>
    Private Sub btn_Calculate_Click(sender As Object, e As EventArgs) Handles btn_Calculate.Click
        'Clears the field value for the error messages
        ErrorMessage = ""
        'Initialised value for calculation to be ran to true
        RunCalculation = True
        ' SelectedRB decides which form is read and which three are overwritten.
        Select Case SelectedRB
            Case 1
                'Checks the values selected in the user interface to check if it is numeric values
                Check1()

                'Calculate based on the values selected for values R3, C3, R5, R4, R6, C6, R8, L8 and R7
                Calculate1()
            Case 2
                'Checks the values selected in the user interface to check if it is numeric
                Check2()
                'Calculate based on the values selected for values R1, R2, L1, L8, R5, R6, C6, R8 and R7
                Calculate2()
            Case 3
                'Checks the values selected in the user interface to check if it is numeric
                Check3()
                'Calculate based on the values selected for values R3, C3, R4, R1, L1, R2, R7, R8, and L8
                Calculate3()
            Case 4
                'Checks the values selected in the user interface to check if it is numeric
                Check4()
                'Calculate based on values selected for R1, L1, R2, R3, C3, R4, R5, R6, and C6
                Calculate4()
            ' SelectedRB is set only by the four CheckedChanged handlers, and Main_Load sets it to
            ' 1.
            Case Else
                'In the unlikely case when SelectedRB Value is not between 1 to 4
                MessageBox.Show("This case shouldn't occur. Selected Rb value must be between 1 to 4")
        End Select
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        Dim HelpFilePath As String

        ' ResourceFilePathPrefix is set in Main_Load and already ends with a backslash.
        HelpFilePath = ResourceFilePathPrefix + "ECU.htm"

        'Display the help html page in the system default html browser
        Try
            'Open the file
            System.Diagnostics.Process.Start(HelpFilePath)
        Catch ex As Exception
            ' Process.Start opens the file with its associated program. Any failure, such as a
            ' missing file, is shown with the full exception text instead of closing the
            ' application.
            MessageBox.Show("Problem in opening help file " + ex.ToString())
        End Try
    End Sub
End Class
