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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtCriterio = New System.Windows.Forms.TextBox()
        Me.txtTexto = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbResultado = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkCaseSensitive = New System.Windows.Forms.CheckBox()
        Me.rdbContarOcorrencias = New System.Windows.Forms.RadioButton()
        Me.rdbLocalizarDuplicatas = New System.Windows.Forms.RadioButton()
        Me.rdbLocalizarCriterio = New System.Windows.Forms.RadioButton()
        Me.btnExecutar = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCriterio
        '
        Me.txtCriterio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCriterio.Location = New System.Drawing.Point(22, 43)
        Me.txtCriterio.Name = "txtCriterio"
        Me.txtCriterio.Size = New System.Drawing.Size(305, 22)
        Me.txtCriterio.TabIndex = 0
        '
        'txtTexto
        '
        Me.txtTexto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTexto.Location = New System.Drawing.Point(22, 238)
        Me.txtTexto.Multiline = True
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.Size = New System.Drawing.Size(305, 137)
        Me.txtTexto.TabIndex = 1
        Me.txtTexto.Text = resources.GetString("txtTexto.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Informe o critério de busca"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(25, 219)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Texto "
        '
        'lbResultado
        '
        Me.lbResultado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbResultado.FormattingEnabled = True
        Me.lbResultado.ItemHeight = 16
        Me.lbResultado.Location = New System.Drawing.Point(371, 91)
        Me.lbResultado.Name = "lbResultado"
        Me.lbResultado.Size = New System.Drawing.Size(223, 276)
        Me.lbResultado.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(368, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Resultado"
        '
        'chkCaseSensitive
        '
        Me.chkCaseSensitive.AutoSize = True
        Me.chkCaseSensitive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCaseSensitive.Location = New System.Drawing.Point(17, 19)
        Me.chkCaseSensitive.Name = "chkCaseSensitive"
        Me.chkCaseSensitive.Size = New System.Drawing.Size(117, 20)
        Me.chkCaseSensitive.TabIndex = 9
        Me.chkCaseSensitive.Text = "Case Sensitive"
        Me.chkCaseSensitive.UseVisualStyleBackColor = True
        '
        'rdbContarOcorrencias
        '
        Me.rdbContarOcorrencias.AutoSize = True
        Me.rdbContarOcorrencias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbContarOcorrencias.Location = New System.Drawing.Point(17, 70)
        Me.rdbContarOcorrencias.Name = "rdbContarOcorrencias"
        Me.rdbContarOcorrencias.Size = New System.Drawing.Size(139, 20)
        Me.rdbContarOcorrencias.TabIndex = 10
        Me.rdbContarOcorrencias.TabStop = True
        Me.rdbContarOcorrencias.Text = "Contar ocorrências"
        Me.rdbContarOcorrencias.UseVisualStyleBackColor = True
        '
        'rdbLocalizarDuplicatas
        '
        Me.rdbLocalizarDuplicatas.AutoSize = True
        Me.rdbLocalizarDuplicatas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbLocalizarDuplicatas.Location = New System.Drawing.Point(17, 96)
        Me.rdbLocalizarDuplicatas.Name = "rdbLocalizarDuplicatas"
        Me.rdbLocalizarDuplicatas.Size = New System.Drawing.Size(147, 20)
        Me.rdbLocalizarDuplicatas.TabIndex = 11
        Me.rdbLocalizarDuplicatas.TabStop = True
        Me.rdbLocalizarDuplicatas.Text = "Localizar Duplicatas"
        Me.rdbLocalizarDuplicatas.UseVisualStyleBackColor = True
        '
        'rdbLocalizarCriterio
        '
        Me.rdbLocalizarCriterio.AutoSize = True
        Me.rdbLocalizarCriterio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbLocalizarCriterio.Location = New System.Drawing.Point(17, 44)
        Me.rdbLocalizarCriterio.Name = "rdbLocalizarCriterio"
        Me.rdbLocalizarCriterio.Size = New System.Drawing.Size(123, 20)
        Me.rdbLocalizarCriterio.TabIndex = 12
        Me.rdbLocalizarCriterio.TabStop = True
        Me.rdbLocalizarCriterio.Text = "Localizar critério"
        Me.rdbLocalizarCriterio.UseVisualStyleBackColor = True
        '
        'btnExecutar
        '
        Me.btnExecutar.Location = New System.Drawing.Point(371, 43)
        Me.btnExecutar.Name = "btnExecutar"
        Me.btnExecutar.Size = New System.Drawing.Size(223, 22)
        Me.btnExecutar.TabIndex = 13
        Me.btnExecutar.Text = "Executar"
        Me.btnExecutar.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkCaseSensitive)
        Me.GroupBox1.Controls.Add(Me.rdbContarOcorrencias)
        Me.GroupBox1.Controls.Add(Me.rdbLocalizarDuplicatas)
        Me.GroupBox1.Controls.Add(Me.rdbLocalizarCriterio)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(305, 137)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Opções"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(616, 387)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnExecutar)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbResultado)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTexto)
        Me.Controls.Add(Me.txtCriterio)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Usando Expressões Regulares"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCriterio As System.Windows.Forms.TextBox
    Friend WithEvents txtTexto As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbResultado As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkCaseSensitive As System.Windows.Forms.CheckBox
    Friend WithEvents rdbContarOcorrencias As System.Windows.Forms.RadioButton
    Friend WithEvents rdbLocalizarDuplicatas As System.Windows.Forms.RadioButton
    Friend WithEvents rdbLocalizarCriterio As System.Windows.Forms.RadioButton
    Friend WithEvents btnExecutar As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

End Class
