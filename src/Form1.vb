' A Windows Forms panel that drives an i8172W module's digital output, digital input, analog and
' mixed DIO groups from combo boxes and text boxes. Every button handler copies the slot (combo
' index plus one) and port into the fields, reads its group combo, then makes one i8172W call.
' Changing cbbSlot calls i8172W.Initial. Setting cbbSlot in Form1_Load raises that event when the
' index actually changes, so initialization can run before any button is pressed. Digital values
' travel as hexadecimal text; analog values are floats at a fixed 12-bit, -10 to 10 V setting.
Imports i8172W_vbDemo.XPAC_IO

Public Class Form1
    ''' <summary>
    ''' One-based slot number, recomputed from cbbSlot in every handler, so combo index 0 means slot
    ''' 1.
    ''' </summary>
    Private slot As Integer
    Private port As Integer

    Public Shared Sub Main()
        Application.Run(My.Forms.Form1)
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting cbbSlot here can raise cbbSlot_SelectedIndexChanged, which initializes slot 1.
        cbbSlot.SelectedIndex = 0
        cbbPort.SelectedIndex = 0
        cbbDOgroup.SelectedIndex = 0
        ' The DI group starts at the second entry, while every other combo starts at its first.
        cbbDIgroup.SelectedIndex = 1
        cbbAOgroup.SelectedIndex = 0
        cbbAIgroup.SelectedIndex = 0
        cbbDIOgroup.SelectedIndex = 0
        cbbAIChannel.SelectedIndex = 0
        cbbAOChannel.SelectedIndex = 0
    End Sub

    Private Sub cbbSlot_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbbSlot.SelectedIndexChanged
        ' Runs on every slot change, so the module in the newly chosen slot is initialized again.
        i8172W.Initial(cbbSlot.SelectedIndex + 1)
    End Sub

    Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click
        Dim group As Integer = 0
        Dim writeData As UInt32 = 0

        group = Me.cbbDOgroup.SelectedIndex
        Me.slot = cbbSlot.SelectedIndex + 1
        Me.port = cbbPort.SelectedIndex

        Try
            ' Hex without a 0x prefix, so "FF" writes 255. Bad digits or values above FFFFFFFF
            ' throw, and the catch shows the message and skips the write.
            writeData = UInt32.Parse(Me.tbDO.Text, Globalization.NumberStyles.HexNumber)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try


        i8172W.WriteDOGroup(slot, port, group, writeData)
    End Sub

    Private Sub button2_Click(sender As Object, e As EventArgs) Handles button2.Click
        Dim group As Integer = 0
        Dim readData As UInt32 = 0

        group = cbbDIgroup.SelectedIndex
        Me.slot = cbbSlot.SelectedIndex + 1
        Me.port = cbbPort.SelectedIndex

        readData = i8172W.ReadDIGroup(slot, port, group)


        ' "X" drops leading zeros, so a read of 10 shows as "A".
        tbDI.Text = readData.ToString("X")
    End Sub

    Private Sub button3_Click(sender As Object, e As EventArgs) Handles button3.Click
        Dim writeData As Single = 0
        Dim ch As Short = 0
        Dim group As Integer = 0

        group = cbbAOgroup.SelectedIndex
        ' The channel is the combo index, so the fourth entry is channel 3.
        ch = Convert.ToInt16(cbbAOChannel.SelectedIndex)
        Me.slot = cbbSlot.SelectedIndex + 1
        Me.port = cbbPort.SelectedIndex
        Try
            ' Parsed with the current culture's decimal separator.
            writeData = Single.Parse(Me.tbAO.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        Dim bUpDownMode As Boolean = False
        i8172W.WriteAOFloat(slot, port, group, _i8172W.BitMode.Bit_12, ch, _i8172W.FR2024_Type.minus10_10V, writeData, bUpDownMode)
    End Sub

    Private Sub button4_Click(sender As Object, e As EventArgs) Handles button4.Click
        Dim readData As Single = 0
        Dim ch As Short = 0
        Dim group As Integer = 0

        group = cbbAIgroup.SelectedIndex
        ch = Convert.ToInt16(cbbAIChannel.SelectedIndex)
        slot = cbbSlot.SelectedIndex + 1
        port = cbbPort.SelectedIndex
        readData = 0.0F

        ' readData is reset to zero first, and the text box shows whatever it holds after this
        ' call.
        i8172W.ReadAI(slot, port, group, _i8172W.BitMode.Bit_12, _i8172W.FR2017_Type.minus10_10V, ch, readData)

        tbAI.Text = readData.ToString()
    End Sub

    Private Sub button5_Click(sender As Object, e As EventArgs) Handles button5.Click
        Dim group As Integer = 0
        Dim readData As UInt32 = 0

        ' The DIO group combo is shared with button6, so reads and writes use the same group.
        group = cbbDIOgroup.SelectedIndex
        Me.slot = cbbSlot.SelectedIndex + 1
        Me.port = cbbPort.SelectedIndex

        readData = i8172W.ReadDIGroupInDIO(slot, port, group)

        tbDIinDIO.Text = readData.ToString("X")
    End Sub

    Private Sub button6_Click(sender As Object, e As EventArgs) Handles button6.Click
        Dim group As Integer = 0
        Dim writeData As UInt32 = 0

        group = Me.cbbDIOgroup.SelectedIndex
        Me.slot = cbbSlot.SelectedIndex + 1
        Me.port = cbbPort.SelectedIndex

        Try
            writeData = UInt32.Parse(Me.tbDOinDIO.Text, Globalization.NumberStyles.HexNumber)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try


        i8172W.WriteDOGroupInDIO(slot, port, group, writeData)
    End Sub
End Class
