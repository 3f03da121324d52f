<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbPrestec = New System.Windows.Forms.RadioButton()
        Me.rbLlibre = New System.Windows.Forms.RadioButton()
        Me.rbPersona = New System.Windows.Forms.RadioButton()
        Me.btAcceptar = New System.Windows.Forms.Button()
        Me.btSortir = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbPrestec)
        Me.GroupBox1.Controls.Add(Me.rbLlibre)
        Me.GroupBox1.Controls.Add(Me.rbPersona)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 133)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Test dels serveis web del SYSADEX .net biblioteques"
        '
        'rbPrestec
        '
        Me.rbPrestec.AutoSize = True
        Me.rbPrestec.Location = New System.Drawing.Point(40, 104)
        Me.rbPrestec.Name = "rbPrestec"
        Me.rbPrestec.Size = New System.Drawing.Size(66, 17)
        Me.rbPrestec.TabIndex = 2
        Me.rbPrestec.TabStop = True
        Me.rbPrestec.Text = "Préstecs"
        Me.rbPrestec.UseVisualStyleBackColor = True
        '
        'rbLlibre
        '
        Me.rbLlibre.AutoSize = True
        Me.rbLlibre.Location = New System.Drawing.Point(40, 68)
        Me.rbLlibre.Name = "rbLlibre"
        Me.rbLlibre.Size = New System.Drawing.Size(55, 17)
        Me.rbLlibre.TabIndex = 1
        Me.rbLlibre.TabStop = True
        Me.rbLlibre.Text = "Llibres"
        Me.rbLlibre.UseVisualStyleBackColor = True
        '
        'rbPersona
        '
        Me.rbPersona.AutoSize = True
        Me.rbPersona.Location = New System.Drawing.Point(40, 33)
        Me.rbPersona.Name = "rbPersona"
        Me.rbPersona.Size = New System.Drawing.Size(69, 17)
        Me.rbPersona.TabIndex = 0
        Me.rbPersona.TabStop = True
        Me.rbPersona.Text = "Persones"
        Me.rbPersona.UseVisualStyleBackColor = True
        '
        'btAcceptar
        '
        Me.btAcceptar.Location = New System.Drawing.Point(140, 151)
        Me.btAcceptar.Name = "btAcceptar"
        Me.btAcceptar.Size = New System.Drawing.Size(75, 23)
        Me.btAcceptar.TabIndex = 1
        Me.btAcceptar.Text = "Acceptar"
        Me.btAcceptar.UseVisualStyleBackColor = True
        '
        'btSortir
        '
        Me.btSortir.Location = New System.Drawing.Point(59, 151)
        Me.btSortir.Name = "btSortir"
        Me.btSortir.Size = New System.Drawing.Size(75, 23)
        Me.btSortir.TabIndex = 2
        Me.btSortir.Text = "Sortir"
        Me.btSortir.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(273, 186)
        Me.Controls.Add(Me.btSortir)
        Me.Controls.Add(Me.btAcceptar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test dels serveis web"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbPrestec As System.Windows.Forms.RadioButton
    Friend WithEvents rbLlibre As System.Windows.Forms.RadioButton
    Friend WithEvents rbPersona As System.Windows.Forms.RadioButton
    Friend WithEvents btAcceptar As System.Windows.Forms.Button
    Friend WithEvents btSortir As System.Windows.Forms.Button

End Class
