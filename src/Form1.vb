''' <summary>
''' A timed quiz of 26 three-option questions, where any mix of the options A, B and C can be the
''' right answer. Form1_Load fills intrebari with the question numbers 1 to 26, starts a 30-minute
''' countdown and loads the first question through Afiseaza_intrebarea. That method reads the row
''' from an OLE DB database and stores the expected answer in tmp_a, tmp_b and tmp_c. The option
''' buttons set butonA, butonB and butonC, and Button6 scores them against the expected answer. It
''' then removes the question and either shows the next one or ends the quiz by showing Form2 after
''' the last question or the fifth mistake.
''' </summary>
Public Class Form1
    Dim butonA As Integer = 0, butonB As Integer = 0, butonC As Integer = 0
    ''' <summary>
    ''' ramase counts the questions still unanswered, and nr_curent is a 1-based position in
    ''' intrebari. nr_gresit indexes rasp_gresite, which has room for exactly five wrong question
    ''' numbers because the fifth mistake ends the quiz.
    ''' </summary>
    Public ramase As Byte = 26, gresite As Byte = 0, corecte As Byte = 0, nr_curent As Byte = 1, nr_gresit As Byte = 0
    Dim tmp_a, tmp_b, tmp_c As Byte
    Private intrebari(25) As Integer
    Dim i As Byte
    Public director_program As String
    Public rasp_gresite(4) As Integer
    Dim min As Integer
    Dim sec As Integer


    ''' <summary>
    ''' Copies each later element one place to the left, so the chosen element is overwritten and
    ''' the last one appears twice before the resize; removing index 1 from {3,5,7} gives {3,7,7}.
    ''' The shifts act on the caller's array object.
    ''' </summary>
    Public Sub ArrayRemoveItem(ByVal ItemArray As Object, ByVal ItemElement As Long)
        Dim Ctr As Long, Ubnd As Long, Lbnd As Long

        If Not IsArray(ItemArray) Then Err.Raise(13, , "Type Mismatch") : Exit Sub

        Ubnd = UBound(ItemArray)
        Lbnd = LBound(ItemArray)

        If ItemElement < Lbnd Or ItemElement > Ubnd Then
            Err.Raise(9, , "Subscript out of Range")
            Exit Sub
        End If

        For Ctr = ItemElement To Ubnd - 1
            ItemArray(Ctr) = ItemArray(Ctr + 1)
        Next

        ' The error handler covers only the resize; the range checks above raise their errors
        ' directly.
        On Error GoTo ErrHandler
        ReDim Preserve ItemArray(Ubnd - 1)
        Exit Sub

ErrHandler:
        Err.Raise(Err.Number, , "You must pass a resizable array to this function")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A pressed option stays pressed; only reset_buttons clears it. Pressing any option
        ' enables Button6, so an answer can be submitted only after at least one choice.
        If butonA = 0 Then
            Button1.Image = My.Resources.A_pressed
            butonA = 1
            Button6.Enabled = True
            Label20.BackColor = Color.Gold
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If butonB = 0 Then
            Button2.Image = My.Resources.B_pressed
            butonB = 1
            Button6.Enabled = True
            Label21.BackColor = Color.Gold
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If butonC = 0 Then
            Button3.Image = My.Resources.C_pressed
            butonC = 1
            Button6.Enabled = True
            Label22.BackColor = Color.Gold
        End If
    End Sub

   
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        ' All three flags must match the stored answer exactly, so a partly right selection counts
        ' as wrong.
        If tmp_a = butonA And tmp_b = butonB And tmp_c = butonC Then
            corecte = corecte + 1
        Else
            gresite = gresite + 1
            ' The wrong question's number is recorded before ArrayRemoveItem overwrites its slot.
            rasp_gresite(nr_gresit) = intrebari(nr_curent - 1)
            nr_gresit = nr_gresit + 1

        End If

        ' Removal shifts the next question into the same position, so nr_curent is left as it is.
        ArrayRemoveItem(intrebari, nr_curent - 1)

        If ramase = 1 Or gresite = 5 Then
            Form2.Show()
            Timer1.Stop()
            Me.Hide()
        Else
            ' If the answered question was the last position, Afiseaza_nr_curent wraps around.
            ' With 4 left at position 4, ramase becomes 3 and nr_curent 4 > 3 resets to 1.
            ramase = ramase - 1
            Afiseaza_nr_curent()
            Afiseaza_intrebarea()


        End If

        Label10.Text = ramase
        reset_buttons()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        reset_buttons()
    End Sub

    Private Sub reset_buttons()
        butonA = 0 : Button1.Image = My.Resources.A_up
        butonB = 0 : Button2.Image = My.Resources.B_up
        butonC = 0 : Button3.Image = My.Resources.C_up
        Button6.Enabled = False

        Label20.BackColor = Color.Transparent
        Label21.BackColor = Color.Transparent
        Label22.BackColor = Color.Transparent
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Runs once a second. When seconds reach zero it borrows a minute, so 5:00 becomes 4:59.
        ' At 0:00 it ends the quiz the same way Button6 does.
        If sec = 0 Then
            If sec = 0 And min = 0 Then
                Timer1.Stop()
                Timer1.Enabled = False
                Form2.Show()
                Timer1.Stop()
                Me.Hide()
                int_initiale.Text = "00"
                Label4.Text = "00"

            Else
                sec = 59
                min = min - 1
                Label4.Text = sec
                If min < 10 Then
                    Label2.Text = "0" & min
                Else
                    Label2.Text = min
                End If
            End If
        Else
            sec = sec - 1
            If sec < 10 Then
                Label4.Text = "0" & sec
            Else
                Label4.Text = sec
            End If
        End If

    End Sub

    

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Main_form.Show()
    End Sub

    Private Sub Form1_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint

    End Sub

    Private Sub Form1_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        Dim w, fw As Integer
        w = Panel9.Size.Width
        fw = Me.Size.Width

        ' Centres Panel9 horizontally, less 8 pixels. For example, a form 1000 wide and a panel
        ' 600 wide gives x = 192.
        Me.Panel9.Location = New Point(((fw - w) / 2) - 8, 12)


    End Sub


    ''' <summary>
    ''' Only the first ramase entries are still valid questions, so a position past them wraps to 1.
    ''' </summary>
    Private Sub Afiseaza_nr_curent()
        If nr_curent > ramase Then
            nr_curent = 1
            Label13.Text = intrebari(nr_curent - 1)
        Else
            Label13.Text = intrebari(nr_curent - 1)
        End If
    End Sub

    ''' <summary>
    ''' Skips the question without scoring it. The half-made selection is cleared so it cannot carry
    ''' over to the next question.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        nr_curent = nr_curent + 1
        Afiseaza_nr_curent()
        Afiseaza_intrebarea()
        reset_buttons()

    End Sub

    Private Sub Table1BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.Table1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        ' One tick per second drives the countdown, which starts at 30:00.
        Timer1.Interval = 1000
        min = 30
        sec = 0

        Label6.Text = "0"
        Label8.Text = "0"
        gresite = 0
        corecte = 0
        rasp_gresite(4) = 0
        ramase = 26
        nr_curent = 1
        nr_gresit = 0

        For i = 0 To 25
            intrebari(i) = i + 1
        Next i

        Label13.Text = intrebari(nr_curent - 1)
        Dim directory As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)

        ' CodeBase is a file URI, so the directory name starts with file:\ on Windows and file: under
        ' Mono; stripping either leaves a local path.
        director_program = directory.Replace("file:\", "").Replace("file:", "")
        ' This must run after director_program is set, because both the database path and the
        ' image path are built from it.
        Call Afiseaza_intrebarea()

        If butonA = 0 And butonB = 0 And butonC = 0 Then
            Button6.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' One connection is shared by every question load; Afiseaza_intrebarea opens it and closes it
    ''' each time.
    ''' </summary>
    Public con As OleDb.OleDbConnection = New OleDb.OleDbConnection
    Public ds As New DataSet
    Public da As OleDb.OleDbDataAdapter
    Public sSQL As String

    Public Sub Afiseaza_intrebarea()
        con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & director_program & "\xact\yact.snv;"

        con.Open()

        ' OleDb binds ? placeholders by position, so the two AddWithValue calls must stay in this
        ' order; their names are ignored.
        sSQL = "SELECT * FROM [Table1] WHERE [Nr] = ? AND [Chestionar] = ?"
        da = New OleDb.OleDbDataAdapter(sSQL, con)
        da.SelectCommand.Parameters.AddWithValue("@Nr", Me.intrebari(nr_curent - 1))
        da.SelectCommand.Parameters.AddWithValue("@Chestionar", Main_form.nr_chest)
        ' Clearing first makes Rows(0) the row for this question and not a leftover from the
        ' previous one. Only the first matching row is used.
        ds.Clear()
        da.Fill(ds, "Table1")
        ' With no picture the text may use Label7's 800-pixel width; otherwise Label9's 400 keeps
        ' it left of the picture at x 416. The last question's picture is released once replaced.
        Dim imagine_veche As Image = Me.PictureBox1.BackgroundImage
        If ds.Tables("Table1").Rows(0).Item("Imagine") = "none" Then
            Me.PictureBox1.BackgroundImage = Nothing
            Me.Label14.MaximumSize = Me.Label7.MaximumSize
        Else
            Me.Label14.MaximumSize = Me.Label9.MaximumSize
            Me.PictureBox1.BackgroundImage = Image.FromFile(System.IO.Path.Combine(director_program, "imgs", ds.Tables("Table1").Rows(0).Item("Imagine")))
        End If
        If imagine_veche IsNot Nothing Then imagine_veche.Dispose()
        Me.Label14.Text = ds.Tables("Table1").Rows(0).Item("Intrebare")
        Me.Label20.Text = ds.Tables("Table1").Rows(0).Item("Var_a") & ";"
        Me.Label21.Text = ds.Tables("Table1").Rows(0).Item("Var_b") & ";"
        Me.Label22.Text = ds.Tables("Table1").Rows(0).Item("Var_c") & "."

        Me.Label8.Text = corecte
        Me.Label6.Text = gresite

        ' These are the expected answers that Button6 compares with the option flags.
        tmp_a = ds.Tables("Table1").Rows(0).Item("a")
        tmp_b = ds.Tables("Table1").Rows(0).Item("b")
        tmp_c = ds.Tables("Table1").Rows(0).Item("c")
        con.Close()


    End Sub
End Class
