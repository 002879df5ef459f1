' A Windows form that asks for occupied and vacant room counts for seven floors through input
' boxes, lists each floor's counts, and shows total rooms, totals occupied and vacant, and the
' occupancy rate. ButtonInputData_Click adds each floor's values into the working sums.
' ButtonClear_Click empties the lists and text boxes and zeroes those sums. Because only Clear
' resets the sums, a second input run without Clear adds onto the first run's totals.
Option Strict On
Option Explicit On
Option Infer Off

Public Class Form1

    '-----------------------------------------
    ' List of variables used for this Project
    '-----------------------------------------

    Private Str_InputOccupied As String
    Private Str_InputVacant As String
    Private Str_Occupied As String
    Private Str_Vacant As String

    Private Int_Floor As Int32
    Private Int_Occupied As Int32
    Private Int_Vacant As Int32
    Private Int_Working As Int32
    ''' <summary>
    ''' Running sums over the floors read so far. They start at zero from the field defaults or from
    ''' ButtonClear_Click.
    ''' </summary>
    Private Int_WorkingOccupied As Int32
    Private Int_WorkingVacant As Int32
    Private Int_TotalRooms As Int32
    Private Int_TotalOccupied As Int32
    Private Int_TotalVacant As Int32

    ''' <summary>
    ''' Fraction of rooms occupied, from 0 to 1. It is shown as a percentage.
    ''' </summary>
    Private Dec_OccRate As Decimal

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click

        Me.Close()

    End Sub

    Private Sub ButtonClear_Click(sender As Object, e As EventArgs) Handles ButtonClear.Click

        ' Emptying the lists and zeroing the sums together keeps the listed rows in step with the
        ' totals of the next run.
        ListBoxOccupied.Items.Clear()
        ListBoxVacant.Items.Clear()

        Str_InputOccupied = ""
        Str_InputVacant = ""
        Str_Occupied = ""
        Str_Vacant = ""

        Int_Floor = 1
        Int_Occupied = 0
        Int_Vacant = 0
        Int_Working = 0
        Int_WorkingOccupied = 0
        Int_WorkingVacant = 0
        Int_TotalRooms = 0
        Int_TotalOccupied = 0
        Int_TotalVacant = 0

        TextBoxTotalRooms.Clear()
        TextBoxTotalOccupied.Clear()
        TextBoxTotalVacant.Clear()
        TextBoxOccRate.Clear()

    End Sub

    Private Sub ButtonInputData_Click(sender As Object, e As EventArgs) Handles ButtonInputData.Click

        Dim ind As Int32 = 1

        'RETRIEVE INPUT DATA

        For ind = 1 To 7

            ' Both prompts appear before either answer is checked. InputBox returns an empty
            ' string on Cancel, so Cancel is reported as "Please input something".
            Str_InputOccupied = InputBox("Please enter Number of Occupied Rooms" & vbCrLf & vbCrLf &
                         "Floor #" & ind.ToString, "Enter Data")

            Str_InputVacant = InputBox("Please enter Number of Vacant Rooms" & vbCrLf & vbCrLf &
                         "Floor #" & ind.ToString, "Enter Data")

            ''Data Error checking

            If Str_InputOccupied = String.Empty Then
                ' Each failed check uses Exit For. That stops asking about the remaining floors,
                ' but the code still goes on to the totals, so floors entered before the bad one
                ' are still summed and shown.
                MessageBox.Show("Please input something", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit For
            End If

            ' TryParse writes straight into the field and leaves it 0 when parsing fails.
            If Not Integer.TryParse(Str_InputOccupied, Int_Occupied) Then
                MessageBox.Show("Input should be numeric", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit For
            End If

            ' Only negatives are rejected; zero rooms on a floor is accepted.
            If Int_Occupied <= -1 Then
                MessageBox.Show("Should be a positive number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit For
            End If

            If Str_InputVacant = String.Empty Then
                MessageBox.Show("Please input something", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit For
            End If

            If Not Integer.TryParse(Str_InputVacant, Int_Vacant) Then
                MessageBox.Show("Input should be numeric", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit For
            End If

            If Int_Vacant <= -1 Then
                MessageBox.Show("Should be a positive number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit For
            End If

            ' This point is reached only when both values pass, so list rows and sums stay paired
            ' floor by floor.
            ListBoxOccupied.Items.Add(Int_Occupied)
            ListBoxVacant.Items.Add(Int_Vacant)

            Int_WorkingOccupied += Int_Occupied
            Int_WorkingVacant += Int_Vacant

        Next ind

        'PROCESS DATA

        Int_TotalOccupied = Int_WorkingOccupied
        Int_TotalVacant = Int_WorkingVacant
        Int_TotalRooms = Int_TotalOccupied + Int_TotalVacant

        ' Guards the division below. The total is 0 when every floor entered is zero or the first
        ' floor failed a check.
        If Int_TotalRooms <= 0 Then
            MessageBox.Show("There are no rooms in the inn", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' In Visual Basic, "/" on two Int32 values gives a Double before CDec. For example, 30
        ' occupied out of 40 gives 0.75, which "P1" shows as 75.0% in the current culture.
        Dec_OccRate = CDec(Int_TotalOccupied / Int_TotalRooms)

        'TRANSFER TO USER INTERFACE

        TextBoxTotalRooms.Text = Int_TotalRooms.ToString
        TextBoxTotalOccupied.Text = Int_TotalOccupied.ToString
        TextBoxTotalVacant.Text = Int_TotalVacant.ToString
        TextBoxOccRate.Text = Dec_OccRate.ToString("P1")

    End Sub

End Class
