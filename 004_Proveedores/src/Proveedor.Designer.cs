namespace Proveedores
{
    partial class Proveedor
    {
        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components = null;

        // Form overrides dispose to clean up the component list.
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        private void InitializeComponent()
        {
            this.Panel2 = new System.Windows.Forms.Panel();
            this.BtnAceptar = new System.Windows.Forms.Button();
            this.BtnCancelar = new System.Windows.Forms.Button();
            this.Panel3 = new System.Windows.Forms.Panel();
            this.Panel5 = new System.Windows.Forms.Panel();
            this.TableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            this.TxtMaiPro = new System.Windows.Forms.TextBox();
            this.Label10 = new System.Windows.Forms.Label();
            this.TxtFaxPro = new System.Windows.Forms.TextBox();
            this.Label9 = new System.Windows.Forms.Label();
            this.TxtTelPro = new System.Windows.Forms.TextBox();
            this.Label8 = new System.Windows.Forms.Label();
            this.TxtNifPro = new System.Windows.Forms.TextBox();
            this.Label7 = new System.Windows.Forms.Label();
            this.TxtCPoPro = new System.Windows.Forms.TextBox();
            this.Label6 = new System.Windows.Forms.Label();
            this.TxtProPro = new System.Windows.Forms.TextBox();
            this.Label5 = new System.Windows.Forms.Label();
            this.TxtLocPro = new System.Windows.Forms.TextBox();
            this.Label4 = new System.Windows.Forms.Label();
            this.TxtDirPro = new System.Windows.Forms.TextBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.TxtNomPro = new System.Windows.Forms.TextBox();
            this.Panel2.SuspendLayout();
            this.Panel3.SuspendLayout();
            this.Panel5.SuspendLayout();
            this.TableLayoutPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // Panel2
            // 
            this.Panel2.BackColor = System.Drawing.Color.White;
            this.Panel2.Controls.Add(this.BtnAceptar);
            this.Panel2.Controls.Add(this.BtnCancelar);
            this.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.Panel2.Location = new System.Drawing.Point(0, 290);
            this.Panel2.Name = "Panel2";
            this.Panel2.Size = new System.Drawing.Size(478, 71);
            this.Panel2.TabIndex = 1;
            // 
            // BtnAceptar
            // 
            this.BtnAceptar.BackColor = System.Drawing.Color.Green;
            this.BtnAceptar.FlatAppearance.BorderSize = 0;
            this.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.BtnAceptar.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.BtnAceptar.ForeColor = System.Drawing.Color.White;
            this.BtnAceptar.Location = new System.Drawing.Point(261, 19);
            this.BtnAceptar.Name = "BtnAceptar";
            this.BtnAceptar.Size = new System.Drawing.Size(150, 40);
            this.BtnAceptar.TabIndex = 1;
            this.BtnAceptar.Text = "Aceptar";
            this.BtnAceptar.UseVisualStyleBackColor = false;
            this.BtnAceptar.Click += new System.EventHandler(this.BtnAceptar_Click);
            // 
            // BtnCancelar
            // 
            this.BtnCancelar.BackColor = System.Drawing.Color.Red;
            this.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.BtnCancelar.FlatAppearance.BorderSize = 0;
            this.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.BtnCancelar.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.BtnCancelar.ForeColor = System.Drawing.Color.White;
            this.BtnCancelar.Location = new System.Drawing.Point(58, 19);
            this.BtnCancelar.Name = "BtnCancelar";
            this.BtnCancelar.Size = new System.Drawing.Size(150, 40);
            this.BtnCancelar.TabIndex = 0;
            this.BtnCancelar.Text = "Cancelar";
            this.BtnCancelar.UseVisualStyleBackColor = false;
            this.BtnCancelar.Click += new System.EventHandler(this.BtnCancelar_Click);
            // 
            // Panel3
            // 
            this.Panel3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(224)))), ((int)(((byte)(224)))), ((int)(((byte)(224)))));
            this.Panel3.Controls.Add(this.Panel5);
            this.Panel3.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Panel3.Location = new System.Drawing.Point(0, 0);
            this.Panel3.Name = "Panel3";
            this.Panel3.Size = new System.Drawing.Size(478, 290);
            this.Panel3.TabIndex = 2;
            // 
            // Panel5
            // 
            this.Panel5.Controls.Add(this.TableLayoutPanel1);
            this.Panel5.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Panel5.Location = new System.Drawing.Point(0, 0);
            this.Panel5.Name = "Panel5";
            this.Panel5.Size = new System.Drawing.Size(478, 290);
            this.Panel5.TabIndex = 2;
            // 
            // TableLayoutPanel1
            // 
            this.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single;
            this.TableLayoutPanel1.ColumnCount = 2;
            this.TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0F));
            this.TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0F));
            this.TableLayoutPanel1.Controls.Add(this.TxtMaiPro, 1, 8);
            this.TableLayoutPanel1.Controls.Add(this.Label10, 0, 8);
            this.TableLayoutPanel1.Controls.Add(this.TxtFaxPro, 1, 7);
            this.TableLayoutPanel1.Controls.Add(this.Label9, 0, 7);
            this.TableLayoutPanel1.Controls.Add(this.TxtTelPro, 1, 6);
            this.TableLayoutPanel1.Controls.Add(this.Label8, 0, 6);
            this.TableLayoutPanel1.Controls.Add(this.TxtNifPro, 1, 5);
            this.TableLayoutPanel1.Controls.Add(this.Label7, 0, 5);
            this.TableLayoutPanel1.Controls.Add(this.TxtCPoPro, 1, 4);
            this.TableLayoutPanel1.Controls.Add(this.Label6, 0, 4);
            this.TableLayoutPanel1.Controls.Add(this.TxtProPro, 1, 3);
            this.TableLayoutPanel1.Controls.Add(this.Label5, 0, 3);
            this.TableLayoutPanel1.Controls.Add(this.TxtLocPro, 1, 2);
            this.TableLayoutPanel1.Controls.Add(this.Label4, 0, 2);
            this.TableLayoutPanel1.Controls.Add(this.TxtDirPro, 1, 1);
            this.TableLayoutPanel1.Controls.Add(this.Label3, 0, 1);
            this.TableLayoutPanel1.Controls.Add(this.Label2, 0, 0);
            this.TableLayoutPanel1.Controls.Add(this.TxtNomPro, 1, 0);
            this.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TableLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            this.TableLayoutPanel1.Margin = new System.Windows.Forms.Padding(0);
            this.TableLayoutPanel1.Name = "TableLayoutPanel1";
            this.TableLayoutPanel1.RowCount = 9;
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111F));
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111F));
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111F));
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111F));
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111F));
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111F));
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111F));
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111F));
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111F));
            this.TableLayoutPanel1.Size = new System.Drawing.Size(478, 290);
            this.TableLayoutPanel1.TabIndex = 0;
            // 
            // TxtMaiCli
            // 
            this.TxtMaiPro.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.TxtMaiPro.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TxtMaiPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TxtMaiPro.Location = new System.Drawing.Point(97, 257);
            this.TxtMaiPro.Margin = new System.Windows.Forms.Padding(0);
            this.TxtMaiPro.Name = "TxtMaiPro";
            this.TxtMaiPro.Size = new System.Drawing.Size(380, 31);
            this.TxtMaiPro.TabIndex = 9;
            // 
            // Label10
            // 
            this.Label10.AutoSize = true;
            this.Label10.BackColor = System.Drawing.Color.AliceBlue;
            this.Label10.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Label10.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label10.Location = new System.Drawing.Point(4, 257);
            this.Label10.Name = "Label10";
            this.Label10.Size = new System.Drawing.Size(89, 32);
            this.Label10.TabIndex = 30;
            this.Label10.Text = "E-mail";
            this.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TxtFaxCli
            // 
            this.TxtFaxPro.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.TxtFaxPro.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TxtFaxPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TxtFaxPro.Location = new System.Drawing.Point(97, 225);
            this.TxtFaxPro.Margin = new System.Windows.Forms.Padding(0);
            this.TxtFaxPro.Name = "TxtFaxPro";
            this.TxtFaxPro.Size = new System.Drawing.Size(380, 31);
            this.TxtFaxPro.TabIndex = 8;
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.BackColor = System.Drawing.Color.AliceBlue;
            this.Label9.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Label9.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label9.Location = new System.Drawing.Point(4, 225);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(89, 31);
            this.Label9.TabIndex = 29;
            this.Label9.Text = "Fax";
            this.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TxtTelCli
            // 
            this.TxtTelPro.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.TxtTelPro.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TxtTelPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TxtTelPro.Location = new System.Drawing.Point(97, 193);
            this.TxtTelPro.Margin = new System.Windows.Forms.Padding(0);
            this.TxtTelPro.Name = "TxtTelPro";
            this.TxtTelPro.Size = new System.Drawing.Size(380, 31);
            this.TxtTelPro.TabIndex = 7;
            // 
            // Label8
            // 
            this.Label8.AutoSize = true;
            this.Label8.BackColor = System.Drawing.Color.AliceBlue;
            this.Label8.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Label8.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label8.Location = new System.Drawing.Point(4, 193);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(89, 31);
            this.Label8.TabIndex = 28;
            this.Label8.Text = "Teléfono";
            this.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TxtNifCli
            // 
            this.TxtNifPro.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.TxtNifPro.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TxtNifPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TxtNifPro.Location = new System.Drawing.Point(97, 161);
            this.TxtNifPro.Margin = new System.Windows.Forms.Padding(0);
            this.TxtNifPro.Name = "TxtNifPro";
            this.TxtNifPro.Size = new System.Drawing.Size(380, 31);
            this.TxtNifPro.TabIndex = 6;
            // 
            // Label7
            // 
            this.Label7.AutoSize = true;
            this.Label7.BackColor = System.Drawing.Color.AliceBlue;
            this.Label7.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Label7.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label7.Location = new System.Drawing.Point(4, 161);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(89, 31);
            this.Label7.TabIndex = 27;
            this.Label7.Text = "NIF / CIF";
            this.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TxtCPoCli
            // 
            this.TxtCPoPro.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.TxtCPoPro.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TxtCPoPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TxtCPoPro.Location = new System.Drawing.Point(97, 129);
            this.TxtCPoPro.Margin = new System.Windows.Forms.Padding(0);
            this.TxtCPoPro.Name = "TxtCPoPro";
            this.TxtCPoPro.Size = new System.Drawing.Size(380, 31);
            this.TxtCPoPro.TabIndex = 5;
            // 
            // Label6
            // 
            this.Label6.AutoSize = true;
            this.Label6.BackColor = System.Drawing.Color.AliceBlue;
            this.Label6.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Label6.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label6.Location = new System.Drawing.Point(4, 129);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(89, 31);
            this.Label6.TabIndex = 26;
            this.Label6.Text = "C.P.";
            this.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TxtProCli
            // 
            this.TxtProPro.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.TxtProPro.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TxtProPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TxtProPro.Location = new System.Drawing.Point(97, 97);
            this.TxtProPro.Margin = new System.Windows.Forms.Padding(0);
            this.TxtProPro.Name = "TxtProPro";
            this.TxtProPro.Size = new System.Drawing.Size(380, 31);
            this.TxtProPro.TabIndex = 4;
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.BackColor = System.Drawing.Color.AliceBlue;
            this.Label5.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Label5.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label5.Location = new System.Drawing.Point(4, 97);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(89, 31);
            this.Label5.TabIndex = 25;
            this.Label5.Text = "Provincia";
            this.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TxtLocCli
            // 
            this.TxtLocPro.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.TxtLocPro.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TxtLocPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TxtLocPro.Location = new System.Drawing.Point(97, 65);
            this.TxtLocPro.Margin = new System.Windows.Forms.Padding(0);
            this.TxtLocPro.Name = "TxtLocPro";
            this.TxtLocPro.Size = new System.Drawing.Size(380, 31);
            this.TxtLocPro.TabIndex = 3;
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.BackColor = System.Drawing.Color.AliceBlue;
            this.Label4.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label4.Location = new System.Drawing.Point(4, 65);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(89, 31);
            this.Label4.TabIndex = 24;
            this.Label4.Text = "Localidad";
            this.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TxtDirCli
            // 
            this.TxtDirPro.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.TxtDirPro.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TxtDirPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TxtDirPro.Location = new System.Drawing.Point(97, 33);
            this.TxtDirPro.Margin = new System.Windows.Forms.Padding(0);
            this.TxtDirPro.Name = "TxtDirPro";
            this.TxtDirPro.Size = new System.Drawing.Size(380, 31);
            this.TxtDirPro.TabIndex = 2;
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.BackColor = System.Drawing.Color.AliceBlue;
            this.Label3.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label3.Location = new System.Drawing.Point(4, 33);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(89, 31);
            this.Label3.TabIndex = 22;
            this.Label3.Text = "Dirección";
            this.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.BackColor = System.Drawing.Color.AliceBlue;
            this.Label2.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label2.Location = new System.Drawing.Point(4, 1);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(89, 31);
            this.Label2.TabIndex = 0;
            this.Label2.Text = "Nombre";
            this.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TxtNomCli
            // 
            this.TxtNomPro.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.TxtNomPro.Dock = System.Windows.Forms.DockStyle.Fill;
            this.TxtNomPro.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TxtNomPro.Location = new System.Drawing.Point(97, 1);
            this.TxtNomPro.Margin = new System.Windows.Forms.Padding(0);
            this.TxtNomPro.Name = "TxtNomPro";
            this.TxtNomPro.Size = new System.Drawing.Size(380, 31);
            this.TxtNomPro.TabIndex = 1;
            // 
            // Cliente
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6.0F, 13.0F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.CancelButton = this.BtnCancelar;
            this.ClientSize = new System.Drawing.Size(478, 361);
            this.Controls.Add(this.Panel3);
            this.Controls.Add(this.Panel2);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "Proveedor";
            this.Text = "DATOS PROVEEDOR";
            this.Load += new System.EventHandler(this.Proveedor_Load);
            this.KeyDown += new System.Windows.Forms.KeyEventHandler(this.Proveedor_KeyDown);
            this.Panel2.ResumeLayout(false);
            this.Panel3.ResumeLayout(false);
            this.Panel5.ResumeLayout(false);
            this.TableLayoutPanel1.ResumeLayout(false);
            this.TableLayoutPanel1.PerformLayout();
            this.ResumeLayout(false);

        }

        internal System.Windows.Forms.Panel Panel2;
        internal System.Windows.Forms.Panel Panel3;
        internal System.Windows.Forms.TableLayoutPanel TableLayoutPanel1;
        internal System.Windows.Forms.TextBox TxtMaiPro;
        internal System.Windows.Forms.Label Label10;
        internal System.Windows.Forms.TextBox TxtFaxPro;
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.TextBox TxtTelPro;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.TextBox TxtNifPro;
        internal System.Windows.Forms.Label Label7;
        internal System.Windows.Forms.TextBox TxtCPoPro;
        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.TextBox TxtProPro;
        internal System.Windows.Forms.Label Label5;
        internal System.Windows.Forms.TextBox TxtLocPro;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.TextBox TxtDirPro;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.TextBox TxtNomPro;
        internal System.Windows.Forms.Button BtnAceptar;
        internal System.Windows.Forms.Button BtnCancelar;
        internal System.Windows.Forms.Panel Panel5;
    }
}
