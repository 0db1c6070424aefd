<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.var_c = New System.Windows.Forms.Label()
        Me.var_b = New System.Windows.Forms.Label()
        Me.Var_a = New System.Windows.Forms.Label()
        Me.variante = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Int_nr = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.doua_pct = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timp_ramas = New System.Windows.Forms.Label()
        Me.Int_gresite = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Int_exacte = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Int_ramase = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.int_initiale = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Table1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New chestionare.DatabaseDataSet()
        Me.Table1TableAdapter = New chestionare.DataSetTableAdapters.Table1TableAdapter()
        Me.TableAdapterManager = New chestionare.DataSetTableAdapters.TableAdapterManager()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.Table1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.Label9)
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Controls.Add(Me.Panel3)
        Me.Panel8.Controls.Add(Me.Panel2)
        Me.Panel8.Controls.Add(Me.Panel1)
        Me.Panel8.Controls.Add(Me.Button5)
        Me.Panel8.Controls.Add(Me.Button4)
        Me.Panel8.Controls.Add(Me.Button6)
        Me.Panel8.Controls.Add(Me.Button3)
        Me.Panel8.Controls.Add(Me.Button2)
        Me.Panel8.Controls.Add(Me.Button1)
        Me.Panel8.Location = New System.Drawing.Point(4, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(991, 749)
        Me.Panel8.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(31, 587)
        Me.Label9.MaximumSize = New System.Drawing.Size(400, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Label9"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(31, 571)
        Me.Label7.MaximumSize = New System.Drawing.Size(800, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Label7"
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = Global.chestionare.My.Resources.Resources.panel_small
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.var_c)
        Me.Panel3.Controls.Add(Me.var_b)
        Me.Panel3.Controls.Add(Me.Var_a)
        Me.Panel3.Controls.Add(Me.variante)
        Me.Panel3.Location = New System.Drawing.Point(34, 432)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(911, 123)
        Me.Panel3.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(41, 87)
        Me.Label22.MaximumSize = New System.Drawing.Size(800, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 14)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "var_c"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(41, 60)
        Me.Label21.MaximumSize = New System.Drawing.Size(800, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 14)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "var_b"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(41, 32)
        Me.Label20.MaximumSize = New System.Drawing.Size(800, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 14)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "var_a"
        '
        'var_c
        '
        Me.var_c.AutoSize = True
        Me.var_c.BackColor = System.Drawing.Color.Transparent
        Me.var_c.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.var_c.Location = New System.Drawing.Point(15, 87)
        Me.var_c.Name = "var_c"
        Me.var_c.Size = New System.Drawing.Size(20, 14)
        Me.var_c.TabIndex = 15
        Me.var_c.Text = "C."
        '
        'var_b
        '
        Me.var_b.AutoSize = True
        Me.var_b.BackColor = System.Drawing.Color.Transparent
        Me.var_b.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.var_b.Location = New System.Drawing.Point(15, 60)
        Me.var_b.Name = "var_b"
        Me.var_b.Size = New System.Drawing.Size(20, 14)
        Me.var_b.TabIndex = 14
        Me.var_b.Text = "B."
        '
        'Var_a
        '
        Me.Var_a.AutoSize = True
        Me.Var_a.BackColor = System.Drawing.Color.Transparent
        Me.Var_a.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Var_a.Location = New System.Drawing.Point(15, 32)
        Me.Var_a.Name = "Var_a"
        Me.Var_a.Size = New System.Drawing.Size(20, 14)
        Me.Var_a.TabIndex = 13
        Me.Var_a.Text = "A."
        '
        'variante
        '
        Me.variante.AutoSize = True
        Me.variante.BackColor = System.Drawing.Color.Transparent
        Me.variante.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.variante.Location = New System.Drawing.Point(15, 14)
        Me.variante.Name = "variante"
        Me.variante.Size = New System.Drawing.Size(139, 14)
        Me.variante.TabIndex = 12
        Me.variante.Text = "Variante de răspuns"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = Global.chestionare.My.Resources.Resources.panel_big1
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Int_nr)
        Me.Panel2.Location = New System.Drawing.Point(34, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(912, 396)
        Me.Panel2.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(15, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(146, 14)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "intrebare_placeholder"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(416, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(480, 360)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(95, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 14)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "1"
        '
        'Int_nr
        '
        Me.Int_nr.AutoSize = True
        Me.Int_nr.BackColor = System.Drawing.Color.Transparent
        Me.Int_nr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Int_nr.Location = New System.Drawing.Point(15, 15)
        Me.Int_nr.Name = "Int_nr"
        Me.Int_nr.Size = New System.Drawing.Size(84, 14)
        Me.Int_nr.TabIndex = 11
        Me.Int_nr.Text = "Întrebare #"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.chestionare.My.Resources.Resources.bckg_header
        Me.Panel1.Controls.Add(Me.doua_pct)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Timp_ramas)
        Me.Panel1.Controls.Add(Me.Int_gresite)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Int_exacte)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Int_ramase)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.int_initiale)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(2, -3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(988, 38)
        Me.Panel1.TabIndex = 6
        '
        'doua_pct
        '
        Me.doua_pct.AutoSize = True
        Me.doua_pct.BackColor = System.Drawing.Color.Transparent
        Me.doua_pct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.doua_pct.ForeColor = System.Drawing.Color.Green
        Me.doua_pct.Location = New System.Drawing.Point(840, 10)
        Me.doua_pct.Name = "doua_pct"
        Me.doua_pct.Size = New System.Drawing.Size(11, 15)
        Me.doua_pct.TabIndex = 10
        Me.doua_pct.Text = ":"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(849, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(820, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 15)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "00"
        '
        'Timp_ramas
        '
        Me.Timp_ramas.AutoSize = True
        Me.Timp_ramas.BackColor = System.Drawing.Color.Transparent
        Me.Timp_ramas.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Timp_ramas.Location = New System.Drawing.Point(726, 11)
        Me.Timp_ramas.Name = "Timp_ramas"
        Me.Timp_ramas.Size = New System.Drawing.Size(79, 14)
        Me.Timp_ramas.TabIndex = 8
        Me.Timp_ramas.Text = "Timp rămas"
        '
        'Int_gresite
        '
        Me.Int_gresite.AutoSize = True
        Me.Int_gresite.BackColor = System.Drawing.Color.Transparent
        Me.Int_gresite.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Int_gresite.Location = New System.Drawing.Point(577, 11)
        Me.Int_gresite.Name = "Int_gresite"
        Me.Int_gresite.Size = New System.Drawing.Size(125, 14)
        Me.Int_gresite.TabIndex = 7
        Me.Int_gresite.Text = "Raspunsuri gresite"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(548, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "0"
        '
        'Int_exacte
        '
        Me.Int_exacte.AutoSize = True
        Me.Int_exacte.BackColor = System.Drawing.Color.Transparent
        Me.Int_exacte.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Int_exacte.Location = New System.Drawing.Point(399, 11)
        Me.Int_exacte.Name = "Int_exacte"
        Me.Int_exacte.Size = New System.Drawing.Size(123, 14)
        Me.Int_exacte.TabIndex = 5
        Me.Int_exacte.Text = "Raspunsuri exacte"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(370, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 15)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "0"
        '
        'Int_ramase
        '
        Me.Int_ramase.AutoSize = True
        Me.Int_ramase.BackColor = System.Drawing.Color.Transparent
        Me.Int_ramase.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Int_ramase.Location = New System.Drawing.Point(237, 11)
        Me.Int_ramase.Name = "Int_ramase"
        Me.Int_ramase.Size = New System.Drawing.Size(113, 14)
        Me.Int_ramase.TabIndex = 3
        Me.Int_ramase.Text = "Intrebari ramase"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(214, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 15)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "26"
        '
        'int_initiale
        '
        Me.int_initiale.AutoSize = True
        Me.int_initiale.BackColor = System.Drawing.Color.Transparent
        Me.int_initiale.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.int_initiale.Location = New System.Drawing.Point(84, 11)
        Me.int_initiale.Name = "int_initiale"
        Me.int_initiale.Size = New System.Drawing.Size(107, 14)
        Me.int_initiale.TabIndex = 1
        Me.int_initiale.Text = "Intrebari initiale"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(61, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "26"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = Global.chestionare.My.Resources.Resources.sterg_raspunsul
        Me.Button5.Location = New System.Drawing.Point(375, 637)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(208, 63)
        Me.Button5.TabIndex = 4
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Image = Global.chestionare.My.Resources.Resources.rasp_tarziu
        Me.Button4.Location = New System.Drawing.Point(107, 637)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(208, 63)
        Me.Button4.TabIndex = 3
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = Global.chestionare.My.Resources.Resources.trimite
        Me.Button6.Location = New System.Drawing.Point(645, 637)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(208, 63)
        Me.Button6.TabIndex = 5
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = Global.chestionare.My.Resources.Resources.C_up
        Me.Button3.Location = New System.Drawing.Point(556, 555)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(94, 77)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = Global.chestionare.My.Resources.Resources.B_up
        Me.Button2.Location = New System.Drawing.Point(424, 555)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 77)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = Global.chestionare.My.Resources.Resources.A_up
        Me.Button1.Location = New System.Drawing.Point(291, 555)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 77)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Panel8)
        Me.Panel9.Location = New System.Drawing.Point(1, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1003, 845)
        Me.Panel9.TabIndex = 11
        '
        'Table1BindingSource
        '
        Me.Table1BindingSource.DataMember = "Table1"
        Me.Table1BindingSource.DataSource = Me.DataSet
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table1TableAdapter
        '
        Me.Table1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Table1TableAdapter = Me.Table1TableAdapter
        Me.TableAdapterManager.UpdateOrder = chestionare.DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(105, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 14)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 14)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Întrebări rămase"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 732)
        Me.Controls.Add(Me.Panel9)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "Form1"
        Me.Text = "Chestionare-auto.org v.1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        CType(Me.Table1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents DataSet As chestionare.DatabaseDataSet
    Friend WithEvents Table1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Table1TableAdapter As chestionare.DataSetTableAdapters.Table1TableAdapter
    Friend WithEvents TableAdapterManager As chestionare.DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents int_initiale As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Int_ramase As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timp_ramas As System.Windows.Forms.Label
    Friend WithEvents Int_gresite As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Int_exacte As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents doua_pct As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Int_nr As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents variante As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents var_c As System.Windows.Forms.Label
    Friend WithEvents var_b As System.Windows.Forms.Label
    Friend WithEvents Var_a As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
