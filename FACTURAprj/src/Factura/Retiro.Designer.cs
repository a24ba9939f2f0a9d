namespace Factura {
	public partial class Retiro : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components;

		#region Windows Form Designer generated code

		/// <summary>Clean up any resources being used.</summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
            this.components = new System.ComponentModel.Container();
            this.label1 = new System.Windows.Forms.Label();
            this.label2 = new System.Windows.Forms.Label();
            this.label3 = new System.Windows.Forms.Label();
            this.label4 = new System.Windows.Forms.Label();
            this.cbConcepto = new System.Windows.Forms.ComboBox();
            this.conceptosDeRetirosBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.nordarioDataSet = new Factura.nordarioDataSet();
            this.tbRecibe = new System.Windows.Forms.TextBox();
            this.tbComentario = new System.Windows.Forms.TextBox();
            this.tbMonto = new System.Windows.Forms.TextBox();
            this.button1 = new System.Windows.Forms.Button();
            this.pictureBox1 = new System.Windows.Forms.PictureBox();
            this.conceptos_de_RetirosTableAdapter = new Factura.nordarioDataSetTableAdapters.Conceptos_de_RetirosTableAdapter();
            this.cbImprimir = new System.Windows.Forms.CheckBox();
            ((System.ComponentModel.ISupportInitialize)(this.conceptosDeRetirosBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.nordarioDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pictureBox1)).BeginInit();
            this.SuspendLayout();
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(22, 31);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(68, 17);
            this.label1.TabIndex = 0;
            this.label1.Text = "Concepto";
            // 
            // label2
            // 
            this.label2.AutoSize = true;
            this.label2.Location = new System.Drawing.Point(22, 66);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(52, 17);
            this.label2.TabIndex = 1;
            this.label2.Text = "Recibe";
            // 
            // label3
            // 
            this.label3.AutoSize = true;
            this.label3.Location = new System.Drawing.Point(22, 102);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(80, 17);
            this.label3.TabIndex = 2;
            this.label3.Text = "Comentario";
            // 
            // label4
            // 
            this.label4.AutoSize = true;
            this.label4.Location = new System.Drawing.Point(22, 137);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(47, 17);
            this.label4.TabIndex = 3;
            this.label4.Text = "Monto";
            // 
            // cbConcepto
            // 
            this.cbConcepto.DataSource = this.conceptosDeRetirosBindingSource;
            this.cbConcepto.DisplayMember = "Concepto";
            this.cbConcepto.FormattingEnabled = true;
            this.cbConcepto.Location = new System.Drawing.Point(121, 27);
            this.cbConcepto.Name = "cbConcepto";
            this.cbConcepto.Size = new System.Drawing.Size(207, 24);
            this.cbConcepto.TabIndex = 4;
            this.cbConcepto.ValueMember = "Numero_cuenta";
            this.cbConcepto.SelectedIndexChanged += new System.EventHandler(this.cbConcepto_SelectedIndexChanged);
            // 
            // conceptosDeRetirosBindingSource
            // 
            this.conceptosDeRetirosBindingSource.DataMember = "Conceptos de Retiros";
            this.conceptosDeRetirosBindingSource.DataSource = this.nordarioDataSet;
            // 
            // nordarioDataSet
            // 
            this.nordarioDataSet.DataSetName = "nordarioDataSet";
            this.nordarioDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // tbRecibe
            // 
            this.tbRecibe.Location = new System.Drawing.Point(121, 63);
            this.tbRecibe.Name = "tbRecibe";
            this.tbRecibe.Size = new System.Drawing.Size(207, 22);
            this.tbRecibe.TabIndex = 5;
            this.tbRecibe.TextChanged += new System.EventHandler(this.tbRecibe_TextChanged);
            // 
            // tbComentario
            // 
            this.tbComentario.Location = new System.Drawing.Point(121, 99);
            this.tbComentario.Name = "tbComentario";
            this.tbComentario.Size = new System.Drawing.Size(417, 22);
            this.tbComentario.TabIndex = 6;
            this.tbComentario.TextChanged += new System.EventHandler(this.tbComentario_TextChanged);
            // 
            // tbMonto
            // 
            this.tbMonto.AcceptsReturn = true;
            this.tbMonto.Location = new System.Drawing.Point(121, 134);
            this.tbMonto.Name = "tbMonto";
            this.tbMonto.Size = new System.Drawing.Size(100, 22);
            this.tbMonto.TabIndex = 7;
            this.tbMonto.Text = "0.00";
            this.tbMonto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.tbMonto.Click += new System.EventHandler(this.tbMonto_Click);
            this.tbMonto.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.tbMonto_KeyPress);
            // 
            // button1
            // 
            this.button1.Location = new System.Drawing.Point(408, 214);
            this.button1.Name = "button1";
            this.button1.Size = new System.Drawing.Size(130, 52);
            this.button1.TabIndex = 8;
            this.button1.Text = "Guardar";
            this.button1.UseVisualStyleBackColor = true;
            this.button1.Click += new System.EventHandler(this.button1_Click);
            // 
            // pictureBox1
            // 
            this.pictureBox1.Image = global::Factura.Properties.Resources.Retiro1;
            this.pictureBox1.Location = new System.Drawing.Point(25, 190);
            this.pictureBox1.Name = "pictureBox1";
            this.pictureBox1.Size = new System.Drawing.Size(77, 76);
            this.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pictureBox1.TabIndex = 10;
            this.pictureBox1.TabStop = false;
            // 
            // conceptos_de_RetirosTableAdapter
            // 
            this.conceptos_de_RetirosTableAdapter.ClearBeforeFill = true;
            // 
            // cbImprimir
            // 
            this.cbImprimir.AutoSize = true;
            this.cbImprimir.Checked = true;
            this.cbImprimir.CheckState = System.Windows.Forms.CheckState.Checked;
            this.cbImprimir.Location = new System.Drawing.Point(281, 245);
            this.cbImprimir.Name = "cbImprimir";
            this.cbImprimir.Size = new System.Drawing.Size(79, 21);
            this.cbImprimir.TabIndex = 11;
            this.cbImprimir.Text = "Imprimir";
            this.cbImprimir.UseVisualStyleBackColor = true;
            // 
            // Retiro
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(8F, 16F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(558, 290);
            this.Controls.Add(this.cbImprimir);
            this.Controls.Add(this.pictureBox1);
            this.Controls.Add(this.button1);
            this.Controls.Add(this.tbMonto);
            this.Controls.Add(this.tbComentario);
            this.Controls.Add(this.tbRecibe);
            this.Controls.Add(this.cbConcepto);
            this.Controls.Add(this.label4);
            this.Controls.Add(this.label3);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.label1);
            this.Name = "Retiro";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Retiro de caja";
            this.Load += new System.EventHandler(this.Retiro_Load);
            ((System.ComponentModel.ISupportInitialize)(this.conceptosDeRetirosBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.nordarioDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pictureBox1)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

		#endregion
		private System.Windows.Forms.Label label1;
		private System.Windows.Forms.Label label2;
		private System.Windows.Forms.Label label3;
		private System.Windows.Forms.Label label4;
		private System.Windows.Forms.ComboBox cbConcepto;
		private System.Windows.Forms.TextBox tbRecibe;
		private System.Windows.Forms.TextBox tbComentario;
		private System.Windows.Forms.TextBox tbMonto;
		private System.Windows.Forms.Button button1;
        private System.Windows.Forms.PictureBox pictureBox1;
        private nordarioDataSet nordarioDataSet;
        private System.Windows.Forms.BindingSource conceptosDeRetirosBindingSource;
        private nordarioDataSetTableAdapters.Conceptos_de_RetirosTableAdapter conceptos_de_RetirosTableAdapter;
        private System.Windows.Forms.CheckBox cbImprimir;
    }
}
