''' <summary>
''' Edits the settings kept in Imprcsrv.txt, one value per line. Loading reads sixteen names, two
''' port values and eight flags into the controls in the order that nomi and opzioni give. Saving
''' writes them back in that same order and then calls impapp on Form1's default instance. If the
''' file is missing, the controls keep their designed values.
''' </summary>
Public Class Imposta
    ''' <summary>
    ''' This fixed order is the file's order for its first sixteen lines; Button3 treats indexes 0
    ''' to 7 as inputs and 8 to 15 as outputs.
    ''' </summary>
    Function nomi() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, _
            TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16}
    End Function
    Function opzioni() As CheckBox()
        Return New CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8}
    End Function
    Private Sub Imposta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only a missing file is caught; a short file or a line that fails conversion still
            ' raises.
            Dim apr As New System.IO.StreamReader("Imprcsrv.txt")
            For Each nome As TextBox In nomi()
                nome.Text = apr.ReadLine
            Next
            ' The text line is converted implicitly to the control's Decimal value, so "888"
            ' becomes 888.
            NumericUpDown1.Value = apr.ReadLine
            NumericUpDown2.Value = apr.ReadLine
            For Each opzione As CheckBox In opzioni()
                ' CBool reads back the "True" or "False" text that Button2 writes.
                opzione.Checked = CBool(apr.ReadLine)
            Next
            apr.Close()
        Catch ioex As System.IO.FileNotFoundException
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim scr As New System.IO.StreamWriter("Imprcsrv.txt")
        For Each nome As TextBox In nomi()
            scr.WriteLine(nome.Text)
        Next
        scr.WriteLine(NumericUpDown1.Value)
        scr.WriteLine(NumericUpDown2.Value)
        For Each opzione As CheckBox In opzioni()
            scr.WriteLine(opzione.Checked)
        Next
        scr.Close()
        Me.Close()
        ' Runs only after the file has been written and closed.
        Form1.impapp()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim li As Byte
        ' li runs from 0 to 7, so li + 8 covers the output boxes from 8 to 15.
        For li = 0 To 7
            nomi()(li).Text = "Ingresso " & (li + 1)
            nomi()(li + 8).Text = "Uscita " & (li + 1)
        Next
        NumericUpDown1.Value = 888
        NumericUpDown2.Value = 889
        ' One default per check box, in the same order as opzioni.
        Dim predefinite() As Boolean = {False, False, False, True, True, True, True, False}
        For li = 0 To 7
            opzioni()(li).Checked = predefinite(li)
        Next
    End Sub
End Class
