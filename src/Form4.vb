''' <summary>
''' A form that, on load, preselects the first entry of both combo boxes; its other event handlers
''' have empty bodies.
''' </summary>
Public Class Form4

    Dim _RequestType As String
    Private Property RequestType() As String
        Get
            Return Me._RequestType
        End Get
        Set(ByVal Value As String)
            Me._RequestType = Value
        End Set
    End Property
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 assumes each combo box already holds at least one item when the form loads,
        ' otherwise an ArgumentOutOfRangeException is thrown. Changing the index from -1 also
        ' raises SelectedIndexChanged, whose handlers here do nothing.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    Private Sub MaskedTextBox20_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles MaskedTextBox20.MaskInputRejected

    End Sub
End Class
