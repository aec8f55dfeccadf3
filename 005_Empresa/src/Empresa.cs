/*
 * Shows one company record in a maximized, borderless form and lets the user edit and save it. On
 * load, and on the Consultar button, a data set is fetched from Ws, EmpresaBindingSource is
 * pointed at it, and row 0 of its first table is copied into the text boxes and the picture box.
 * On save, the boxes and the image are copied back into that row, sent to SaveEmpresa, and
 * accepted. Pending edits are tracked through the row's versions, so closing compares current
 * values against original ones and offers to save. Every event handler that does work catches
 * exceptions and shows the message in a box.
 */
using System;
using System.IO;
using System.Linq;
using System.Drawing;
using System.Drawing.Imaging;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using ClassDatos;
using Microsoft.VisualBasic.CompilerServices;

namespace Empresa
{
    /// <summary>
    /// Labels sit in column 0 and text boxes in column 1 of a nine-row table. Row 8 holds the logo
    /// button and the picture box. All text boxes except TxtNomCli are bound to the "empresa"
    /// member of DsE through EmpresaBindingSource, with OnPropertyChanged updates, so typing writes
    /// straight into the row.
    /// </summary>
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
    public class Empresa : Form
    {
        /// <summary>
        /// Backing fields for the four control properties whose setters move Click handlers onto
        /// whichever control is assigned.
        /// </summary>
        private ToolStripButton _ToolStripButton1;
        private ToolStripButton _AbrirToolStripButton;
        private ToolStripButton _GuardarToolStripButton;
        private Button _Button1;
        /// <summary>
        /// Created before InitializeComponent and kept for the form's lifetime; every load and save
        /// goes through its GetEmpresa and SaveEmpresa.
        /// </summary>
        private ClassDatos.Service Ws;
        private string Dm;
        /// <summary>
        /// Read from the row in DatosACliente and written back unchanged by ClienteADatos.
        /// </summary>
        private int Id;
        /// <summary>
        /// Path last picked in the logo dialog.
        /// </summary>
        private string fileName;

        public Empresa()
        {
            // The form's own events are hooked before InitializeComponent runs; the control Click
            // handlers are hooked during it, by the property setters.
            FormClosed += Empresa_FormClosed;
            KeyDown += Empresa_KeyDown;
            Load += Empresa_Load;
            Ws = new ClassDatos.Service();
            Dm = "Empresa";
            InitializeComponent();
        }

        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components is object)
            {
                components.Dispose();
            }

            base.Dispose(disposing);
        }

        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(Empresa));
            Label1 = new Label();
            Label2 = new Label();
            Label3 = new Label();
            Label4 = new Label();
            Label5 = new Label();
            Label6 = new Label();
            Label7 = new Label();
            Label8 = new Label();
            txtdireccion = new TextBox();
            EmpresaBindingSource = new BindingSource(components);
            DsE = new DsEmpresa();
            txtlocalidad = new TextBox();
            txtpostal = new TextBox();
            txtprovincia = new TextBox();
            txtcif = new TextBox();
            txttelefono = new TextBox();
            txtfax = new TextBox();
            OpenFileDialog1 = new OpenFileDialog();
            TableLayoutPanel1 = new TableLayoutPanel();
            TxtNomCli = new TextBox();
            Button1 = new Button();
            PictureBox1 = new PictureBox();
            ToolStrip1 = new ToolStrip();
            ToolStripSeparator3 = new ToolStripSeparator();
            ToolStripButton1 = new ToolStripButton();
            ToolStripSeparator1 = new ToolStripSeparator();
            AbrirToolStripButton = new ToolStripButton();
            ToolStripSeparator2 = new ToolStripSeparator();
            GuardarToolStripButton = new ToolStripButton();
            toolStripSeparator = new ToolStripSeparator();
            ToolStripLabel1 = new ToolStripLabel();
            Panel1 = new Panel();
            ((System.ComponentModel.ISupportInitialize)EmpresaBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DsE).BeginInit();
            TableLayoutPanel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).BeginInit();
            ToolStrip1.SuspendLayout();
            Panel1.SuspendLayout();
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.BackColor = Color.Teal;
            Label1.Dock = DockStyle.Fill;
            Label1.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            Label1.ForeColor = Color.White;
            Label1.Location = new Point(1, 1);
            Label1.Margin = new Padding(0);
            Label1.Name = "Label1";
            Label1.Size = new Size(116, 39);
            Label1.TabIndex = 0;
            Label1.Text = "Nombre";
            Label1.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Label2
            // 
            Label2.BackColor = Color.Teal;
            Label2.Dock = DockStyle.Fill;
            Label2.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            Label2.ForeColor = Color.White;
            Label2.Location = new Point(1, 41);
            Label2.Margin = new Padding(0);
            Label2.Name = "Label2";
            Label2.Size = new Size(116, 39);
            Label2.TabIndex = 1;
            Label2.Text = "Dirección";
            Label2.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Label3
            // 
            Label3.BackColor = Color.Teal;
            Label3.Dock = DockStyle.Fill;
            Label3.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            Label3.ForeColor = Color.White;
            Label3.Location = new Point(1, 81);
            Label3.Margin = new Padding(0);
            Label3.Name = "Label3";
            Label3.Size = new Size(116, 39);
            Label3.TabIndex = 2;
            Label3.Text = "Localidad";
            Label3.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Label4
            // 
            Label4.BackColor = Color.Teal;
            Label4.Dock = DockStyle.Fill;
            Label4.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            Label4.ForeColor = Color.White;
            Label4.Location = new Point(1, 121);
            Label4.Margin = new Padding(0);
            Label4.Name = "Label4";
            Label4.Size = new Size(116, 39);
            Label4.TabIndex = 3;
            Label4.Text = "C. Postal";
            Label4.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Label5
            // 
            Label5.BackColor = Color.Teal;
            Label5.Dock = DockStyle.Fill;
            Label5.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            Label5.ForeColor = Color.White;
            Label5.Location = new Point(1, 161);
            Label5.Margin = new Padding(0);
            Label5.Name = "Label5";
            Label5.Size = new Size(116, 39);
            Label5.TabIndex = 4;
            Label5.Text = "Provincia";
            Label5.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Label6
            // 
            Label6.BackColor = Color.Teal;
            Label6.Dock = DockStyle.Fill;
            Label6.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            Label6.ForeColor = Color.White;
            Label6.Location = new Point(1, 201);
            Label6.Margin = new Padding(0);
            Label6.Name = "Label6";
            Label6.Size = new Size(116, 39);
            Label6.TabIndex = 5;
            Label6.Text = "CIF";
            Label6.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Label7
            // 
            Label7.BackColor = Color.Teal;
            Label7.Dock = DockStyle.Fill;
            Label7.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            Label7.ForeColor = Color.White;
            Label7.Location = new Point(1, 241);
            Label7.Margin = new Padding(0);
            Label7.Name = "Label7";
            Label7.Size = new Size(116, 39);
            Label7.TabIndex = 6;
            Label7.Text = "Teléfono";
            Label7.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Label8
            // 
            Label8.BackColor = Color.Teal;
            Label8.Dock = DockStyle.Fill;
            Label8.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            Label8.ForeColor = Color.White;
            Label8.Location = new Point(1, 281);
            Label8.Margin = new Padding(0);
            Label8.Name = "Label8";
            Label8.Size = new Size(116, 38);
            Label8.TabIndex = 7;
            Label8.Text = "E-mail";
            Label8.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // txtdireccion
            // 
            txtdireccion.DataBindings.Add(new Binding("Text", EmpresaBindingSource, "Direccion", true, DataSourceUpdateMode.OnPropertyChanged));
            txtdireccion.Dock = DockStyle.Fill;
            txtdireccion.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            txtdireccion.Location = new Point(124, 47);
            txtdireccion.Margin = new Padding(6);
            txtdireccion.Name = "txtdireccion";
            txtdireccion.Size = new Size(648, 26);
            txtdireccion.TabIndex = 3;
            // 
            // EmpresaBindingSource
            // 
            EmpresaBindingSource.DataMember = "empresa";
            EmpresaBindingSource.DataSource = DsE;
            // 
            // DsE
            // 
            DsE.DataSetName = "DsE";
            DsE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // txtlocalidad
            // 
            txtlocalidad.DataBindings.Add(new Binding("Text", EmpresaBindingSource, "Localidad", true, DataSourceUpdateMode.OnPropertyChanged));
            txtlocalidad.Dock = DockStyle.Fill;
            txtlocalidad.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            txtlocalidad.Location = new Point(124, 87);
            txtlocalidad.Margin = new Padding(6);
            txtlocalidad.Name = "txtlocalidad";
            txtlocalidad.Size = new Size(648, 26);
            txtlocalidad.TabIndex = 4;
            // 
            // txtpostal
            // 
            txtpostal.DataBindings.Add(new Binding("Text", EmpresaBindingSource, "Cod Postal", true, DataSourceUpdateMode.OnPropertyChanged));
            txtpostal.Dock = DockStyle.Fill;
            txtpostal.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            txtpostal.Location = new Point(124, 127);
            txtpostal.Margin = new Padding(6);
            txtpostal.Name = "txtpostal";
            txtpostal.Size = new Size(648, 26);
            txtpostal.TabIndex = 5;
            // 
            // txtprovincia
            // 
            txtprovincia.DataBindings.Add(new Binding("Text", EmpresaBindingSource, "Provincia", true, DataSourceUpdateMode.OnPropertyChanged));
            txtprovincia.Dock = DockStyle.Fill;
            txtprovincia.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            txtprovincia.Location = new Point(124, 167);
            txtprovincia.Margin = new Padding(6);
            txtprovincia.Name = "txtprovincia";
            txtprovincia.Size = new Size(648, 26);
            txtprovincia.TabIndex = 6;
            // 
            // txtcif
            // 
            txtcif.DataBindings.Add(new Binding("Text", EmpresaBindingSource, "CIF", true, DataSourceUpdateMode.OnPropertyChanged));
            txtcif.Dock = DockStyle.Fill;
            txtcif.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            txtcif.Location = new Point(124, 207);
            txtcif.Margin = new Padding(6);
            txtcif.Name = "txtcif";
            txtcif.Size = new Size(648, 26);
            txtcif.TabIndex = 7;
            // 
            // txttelefono
            // 
            txttelefono.DataBindings.Add(new Binding("Text", EmpresaBindingSource, "Telefono", true, DataSourceUpdateMode.OnPropertyChanged));
            txttelefono.Dock = DockStyle.Fill;
            txttelefono.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            txttelefono.Location = new Point(124, 247);
            txttelefono.Margin = new Padding(6);
            txttelefono.Name = "txttelefono";
            txttelefono.Size = new Size(648, 26);
            txttelefono.TabIndex = 8;
            // 
            // txtfax
            // 
            txtfax.DataBindings.Add(new Binding("Text", EmpresaBindingSource, "Fax", true, DataSourceUpdateMode.OnPropertyChanged));
            txtfax.Dock = DockStyle.Fill;
            txtfax.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            txtfax.Location = new Point(124, 287);
            txtfax.Margin = new Padding(6);
            txtfax.Name = "txtfax";
            txtfax.Size = new Size(648, 26);
            txtfax.TabIndex = 9;
            // 
            // OpenFileDialog1
            // 
            OpenFileDialog1.FileName = "OpenFileDialog1";
            // 
            // TableLayoutPanel1
            // 
            TableLayoutPanel1.BackColor = Color.White;
            TableLayoutPanel1.CellBorderStyle = TableLayoutPanelCellBorderStyle.Single;
            TableLayoutPanel1.ColumnCount = 2;
            TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 15f));
            TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 85f));
            TableLayoutPanel1.Controls.Add(Label1, 0, 0);
            TableLayoutPanel1.Controls.Add(Label2, 0, 1);
            TableLayoutPanel1.Controls.Add(txtfax, 1, 7);
            TableLayoutPanel1.Controls.Add(txtdireccion, 1, 1);
            TableLayoutPanel1.Controls.Add(Label8, 0, 7);
            TableLayoutPanel1.Controls.Add(txttelefono, 1, 6);
            TableLayoutPanel1.Controls.Add(Label3, 0, 2);
            TableLayoutPanel1.Controls.Add(txtcif, 1, 5);
            TableLayoutPanel1.Controls.Add(txtlocalidad, 1, 2);
            TableLayoutPanel1.Controls.Add(txtprovincia, 1, 4);
            TableLayoutPanel1.Controls.Add(Label4, 0, 3);
            TableLayoutPanel1.Controls.Add(Label7, 0, 6);
            TableLayoutPanel1.Controls.Add(Label6, 0, 5);
            TableLayoutPanel1.Controls.Add(Label5, 0, 4);
            TableLayoutPanel1.Controls.Add(txtpostal, 1, 3);
            TableLayoutPanel1.Controls.Add(TxtNomCli, 1, 0);
            TableLayoutPanel1.Controls.Add(Button1, 0, 8);
            TableLayoutPanel1.Controls.Add(PictureBox1, 1, 8);
            TableLayoutPanel1.Dock = DockStyle.Fill;
            TableLayoutPanel1.Location = new Point(0, 0);
            TableLayoutPanel1.Margin = new Padding(0);
            TableLayoutPanel1.Name = "TableLayoutPanel1";
            TableLayoutPanel1.RowCount = 9;
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 8.562817f));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 8.562818f));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 8.562818f));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 8.562818f));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 8.562818f));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 8.562818f));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 8.562818f));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 8.315565f));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 31.98294f));
            TableLayoutPanel1.Size = new Size(779, 470);
            TableLayoutPanel1.TabIndex = 0;
            // 
            // TxtNomCli
            // 
            TxtNomCli.Dock = DockStyle.Fill;
            TxtNomCli.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            TxtNomCli.Location = new Point(124, 7);
            TxtNomCli.Margin = new Padding(6);
            TxtNomCli.Name = "TxtNomCli";
            TxtNomCli.Size = new Size(648, 26);
            TxtNomCli.TabIndex = 2;
            // 
            // Button1
            // 
            Button1.BackColor = Color.Green;
            Button1.Cursor = Cursors.Hand;
            Button1.Dock = DockStyle.Fill;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatStyle = FlatStyle.Flat;
            Button1.Font = new Font("Microsoft Sans Serif", 10f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            Button1.ForeColor = Color.White;
            Button1.ImageAlign = ContentAlignment.TopCenter;
            Button1.Location = new Point(7, 326);
            Button1.Margin = new Padding(6);
            Button1.Name = "Button1";
            Button1.Size = new Size(104, 137);
            Button1.TabIndex = 10;
            Button1.Text = "Buscar Imagen Logotipo";
            Button1.UseVisualStyleBackColor = false;
            // 
            // PictureBox1
            // 
            PictureBox1.BackColor = Color.White;
            PictureBox1.BorderStyle = BorderStyle.FixedSingle;
            PictureBox1.Dock = DockStyle.Left;
            PictureBox1.Location = new Point(124, 326);
            PictureBox1.Margin = new Padding(6);
            PictureBox1.Name = "PictureBox1";
            PictureBox1.Size = new Size(190, 137);
            PictureBox1.TabIndex = 11;
            PictureBox1.TabStop = false;
            // 
            // ToolStrip1
            // 
            ToolStrip1.AutoSize = false;
            ToolStrip1.BackColor = Color.AliceBlue;
            ToolStrip1.Font = new Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            ToolStrip1.Items.AddRange(new ToolStripItem[] { ToolStripSeparator3, ToolStripButton1, ToolStripSeparator1, AbrirToolStripButton, ToolStripSeparator2, GuardarToolStripButton, toolStripSeparator, ToolStripLabel1 });
            ToolStrip1.Location = new Point(0, 0);
            ToolStrip1.Name = "ToolStrip1";
            ToolStrip1.RenderMode = ToolStripRenderMode.System;
            ToolStrip1.Size = new Size(779, 60);
            ToolStrip1.TabIndex = 20;
            ToolStrip1.Text = "ToolStrip1";
            // 
            // ToolStripSeparator3
            // 
            ToolStripSeparator3.Name = "ToolStripSeparator3";
            ToolStripSeparator3.Size = new Size(6, 60);
            // 
            // ToolStripButton1
            // 
            ToolStripButton1.AutoSize = false;
            ToolStripButton1.Font = new Font("Tahoma", 10f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            ToolStripButton1.Image = (Image)resources.GetObject("ToolStripButton1.Image");
            ToolStripButton1.ImageTransparentColor = Color.Magenta;
            ToolStripButton1.Name = "ToolStripButton1";
            ToolStripButton1.Size = new Size(70, 57);
            ToolStripButton1.Text = "&Salir";
            ToolStripButton1.TextImageRelation = TextImageRelation.ImageAboveText;
            // 
            // ToolStripSeparator1
            // 
            ToolStripSeparator1.Name = "ToolStripSeparator1";
            ToolStripSeparator1.Size = new Size(6, 60);
            // 
            // AbrirToolStripButton
            // 
            AbrirToolStripButton.Font = new Font("Tahoma", 10f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            AbrirToolStripButton.Image = (Image)resources.GetObject("AbrirToolStripButton.Image");
            AbrirToolStripButton.ImageTransparentColor = Color.Magenta;
            AbrirToolStripButton.Name = "AbrirToolStripButton";
            AbrirToolStripButton.Size = new Size(70, 57);
            AbrirToolStripButton.Text = "&Consultar";
            AbrirToolStripButton.TextImageRelation = TextImageRelation.ImageAboveText;
            // 
            // ToolStripSeparator2
            // 
            ToolStripSeparator2.Name = "ToolStripSeparator2";
            ToolStripSeparator2.Size = new Size(6, 60);
            // 
            // GuardarToolStripButton
            // 
            GuardarToolStripButton.Font = new Font("Tahoma", 10f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            GuardarToolStripButton.Image = (Image)resources.GetObject("GuardarToolStripButton.Image");
            GuardarToolStripButton.ImageTransparentColor = Color.Magenta;
            GuardarToolStripButton.Name = "GuardarToolStripButton";
            GuardarToolStripButton.Size = new Size(61, 57);
            GuardarToolStripButton.Text = "&Guardar";
            GuardarToolStripButton.TextImageRelation = TextImageRelation.ImageAboveText;
            // 
            // toolStripSeparator
            // 
            toolStripSeparator.Name = "toolStripSeparator";
            toolStripSeparator.Size = new Size(6, 60);
            // 
            // ToolStripLabel1
            // 
            ToolStripLabel1.Font = new Font("Arial", 18f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte("0"));
            ToolStripLabel1.Margin = new Padding(100, 1, 0, 2);
            ToolStripLabel1.Name = "ToolStripLabel1";
            ToolStripLabel1.Size = new Size(255, 57);
            ToolStripLabel1.Text = "DATOS DE EMPRESA";
            // 
            // Panel1
            // 
            Panel1.Controls.Add(TableLayoutPanel1);
            Panel1.Dock = DockStyle.Top;
            Panel1.Location = new Point(0, 60);
            Panel1.Name = "Panel1";
            Panel1.Size = new Size(779, 470);
            Panel1.TabIndex = 21;
            // 
            // Empresa
            // 
            AutoScaleDimensions = new SizeF(6f, 13f);
            AutoScaleMode = AutoScaleMode.Font;
            BackColor = Color.FromArgb(224, 224, 224);
            ClientSize = new Size(779, 742);
            Controls.Add(Panel1);
            Controls.Add(ToolStrip1);
            DoubleBuffered = true;
            FormBorderStyle = FormBorderStyle.None;
            Name = "Empresa";
            Text = "Datos de Empresa";
            WindowState = System.Windows.Forms.FormWindowState.Maximized;
            ((System.ComponentModel.ISupportInitialize)EmpresaBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DsE).EndInit();
            TableLayoutPanel1.ResumeLayout(false);
            TableLayoutPanel1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).EndInit();
            ToolStrip1.ResumeLayout(false);
            ToolStrip1.PerformLayout();
            Panel1.ResumeLayout(false);
            ResumeLayout(false);
        }

        internal virtual Label Label1 { get; set; }

        internal virtual Label Label2 { get; set; }

        internal virtual Label Label3 { get; set; }

        internal virtual Label Label4 { get; set; }

        internal virtual Label Label5 { get; set; }

        internal virtual Label Label6 { get; set; }

        internal virtual Label Label7 { get; set; }

        internal virtual Label Label8 { get; set; }

        internal virtual TextBox txtdireccion { get; set; }

        internal virtual TextBox txtlocalidad { get; set; }

        internal virtual TextBox txtpostal { get; set; }

        internal virtual TextBox txtprovincia { get; set; }

        internal virtual TextBox txtcif { get; set; }

        internal virtual TextBox txttelefono { get; set; }

        internal virtual TextBox txtfax { get; set; }

        internal virtual OpenFileDialog OpenFileDialog1 { get; set; }

        internal virtual TableLayoutPanel TableLayoutPanel1 { get; set; }

        internal virtual ToolStrip ToolStrip1 { get; set; }

        internal virtual Panel Panel1 { get; set; }

        /// <summary>
        /// Assigning this property, as InitializeComponent does, detaches ToolStripButton1_Click
        /// from the old button and attaches it to the new one. Assigning null only removes the
        /// handler. Synchronized locks the form instance during the swap.
        /// </summary>
        internal virtual ToolStripButton ToolStripButton1
        {
            get
            {
                return _ToolStripButton1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_ToolStripButton1 is object)
                {
                    _ToolStripButton1.Click -= ToolStripButton1_Click;
                }

                _ToolStripButton1 = value;
                if (_ToolStripButton1 is object)
                {
                    _ToolStripButton1.Click += ToolStripButton1_Click;
                }
            }
        }

        internal virtual ToolStripSeparator ToolStripSeparator1 { get; set; }

        /// <summary>
        /// Same swap pattern, wiring AbrirToolStripButton_Click, the reload handler;
        /// AbrirToolStripButton_Click_1 is not wired here.
        /// </summary>
        internal virtual ToolStripButton AbrirToolStripButton
        {
            get
            {
                return _AbrirToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_AbrirToolStripButton is object)
                {
                    _AbrirToolStripButton.Click -= AbrirToolStripButton_Click;
                }

                _AbrirToolStripButton = value;
                if (_AbrirToolStripButton is object)
                {
                    _AbrirToolStripButton.Click += AbrirToolStripButton_Click;
                }
            }
        }

        internal virtual ToolStripSeparator ToolStripSeparator2 { get; set; }

        internal virtual ToolStripButton GuardarToolStripButton
        {
            get
            {
                return _GuardarToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_GuardarToolStripButton is object)
                {
                    _GuardarToolStripButton.Click -= GuardarToolStripButton_Click;
                }

                _GuardarToolStripButton = value;
                if (_GuardarToolStripButton is object)
                {
                    _GuardarToolStripButton.Click += GuardarToolStripButton_Click;
                }
            }
        }

        internal virtual ToolStripSeparator toolStripSeparator { get; set; }

        internal virtual TextBox TxtNomCli { get; set; }

        /// <summary>
        /// Replaced wholesale by inicio and by the reload handler, so both of them re-point
        /// EmpresaBindingSource; the property itself does not rebind anything.
        /// </summary>
        internal virtual DsEmpresa DsE { get; set; }

        internal virtual BindingSource EmpresaBindingSource { get; set; }
        internal virtual ToolStripSeparator ToolStripSeparator3 { get; set; }
        internal virtual ToolStripLabel ToolStripLabel1 { get; set; }

        /// <summary>
        /// Same swap pattern; the logo button runs Button1_Click_2, not Button1_Click.
        /// </summary>
        internal virtual Button Button1
        {
            get
            {
                return _Button1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_Button1 is object)
                {
                    _Button1.Click -= Button1_Click_2;
                }

                _Button1 = value;
                if (_Button1 is object)
                {
                    _Button1.Click += Button1_Click_2;
                }
            }
        }

        internal virtual PictureBox PictureBox1 { get; set; }

        /// <summary>
        /// Runs after the form has closed, so the prompt can save but cannot keep the form open.
        /// </summary>
        private void Empresa_FormClosed(object sender, FormClosedEventArgs e)
        {
            try
            {
                // Ending the edit marks the row changed even where it keeps the values it had,
                // so only values that differ from those loaded count.
                EmpresaBindingSource.EndEdit();
                // The && skips the comparison when nothing changed. Example: a town edited from
                // "Soria" to "Sorias" and back leaves the row Modified, but every value equals its
                // original, so no prompt appears. Row 0 needs an original version; without one the
                // lookup throws and ends in the catch. Only what the bindings wrote is compared,
                // because ClienteADatos is not run on this path.
                if (DsE.HasChanges() && DsE.Tables[0].Rows[0].ItemArray.Where((valor, i) => !Equals(valor, DsE.Tables[0].Rows[0][i, System.Data.DataRowVersion.Original])).Any())
                {
                    var respuesta = Microsoft.VisualBasic.Interaction.MsgBox("Hay modificaciones pendientes. ¿ Desea guardar los cambios ?", Microsoft.VisualBasic.MsgBoxStyle.YesNo);
                    if (respuesta == Microsoft.VisualBasic.MsgBoxResult.Yes)
                    {
                        Cursor = Cursors.WaitCursor;
                        // Saves DsE as it stands; the unbound name box and the image reach the row
                        // only through the save-button path.
                        Ws.SaveEmpresa(DsE);
                        Cursor = Cursors.Default;
                    }
                }
            }
            catch (Exception ex)
            {
                Cursor = Cursors.Default;
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        private void Empresa_KeyDown(object sender, KeyEventArgs e)
        {
            try
            {
                // Only Escape is handled; closing this way still goes through the pending-changes
                // check in Empresa_FormClosed.
                switch (e.KeyCode)
                {
                    case Keys.Escape:
                        {
                            Close();
                            break;
                        }
                }
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        /// <summary>
        /// Copies row 0 of the first table into the boxes and throws if the table is empty, which
        /// the callers' catch reports. The bound boxes update their source on property change, so
        /// setting their Text writes the same value back into the row. The ref parameter lets
        /// callers pass a local copy of DsE, because a property cannot be passed by ref.
        /// </summary>
        private void DatosACliente(ref DsEmpresa Datos)
        {
            Id = Conversions.ToInteger(Datos.Tables[0].Rows[0]["id"]);
            TxtNomCli.Text = Datos.Tables[0].Rows[0]["nombre"].ToString();
            txtdireccion.Text = Datos.Tables[0].Rows[0]["direccion"].ToString();
            txtlocalidad.Text = Datos.Tables[0].Rows[0]["localidad"].ToString();
            txtpostal.Text = Datos.Tables[0].Rows[0]["Cod Postal"].ToString();
            txtprovincia.Text = Datos.Tables[0].Rows[0]["Provincia"].ToString();
            txtcif.Text = Datos.Tables[0].Rows[0]["cif"].ToString();
            txttelefono.Text = Datos.Tables[0].Rows[0]["telefono"].ToString();
            txtfax.Text = Datos.Tables[0].Rows[0]["fax"].ToString();
            // A null image leaves whatever the picture box already shows; only a stored image
            // switches it to Zoom.
            if (Datos.Tables[0].Rows[0]["imagen"] != DBNull.Value)
            {
                var fotoBytes = (byte[])Datos.Tables[0].Rows[0]["imagen"];
                // The stream is left open because Image.FromStream needs it for the lifetime of
                // the image.
                Stream f = new MemoryStream(fotoBytes);
                PictureBox1.Image = Image.FromStream(f);
                PictureBox1.SizeMode = PictureBoxSizeMode.Zoom;
            }
        }

        /// <summary>
        /// Reverse of DatosACliente: writes Id and every box, including the unbound name box, into
        /// row 0.
        /// </summary>
        private void ClienteADatos(ref DsEmpresa Datos)
        {
            Datos.Tables[0].Rows[0]["id"] = Id;
            Datos.Tables[0].Rows[0]["nombre"] = TxtNomCli.Text;
            Datos.Tables[0].Rows[0]["direccion"] = txtdireccion.Text;
            Datos.Tables[0].Rows[0]["localidad"] = txtlocalidad.Text;
            Datos.Tables[0].Rows[0]["Cod Postal"] = txtpostal.Text;
            Datos.Tables[0].Rows[0]["Provincia"] = txtprovincia.Text;
            Datos.Tables[0].Rows[0]["cif"] = txtcif.Text;
            Datos.Tables[0].Rows[0]["telefono"] = txttelefono.Text;
            Datos.Tables[0].Rows[0]["fax"] = txtfax.Text;
            // With no image, the imagen column keeps whatever it held rather than being cleared. A
            // present image is re-encoded as JPEG on every save, whatever format it came from.
            if (PictureBox1.Image is object)
            {
                byte[] fotobyte;
                var ms = new MemoryStream();
                PictureBox1.Image.Save(ms, ImageFormat.Jpeg);
                fotobyte = ms.ToArray();
                Datos.Tables[0].Rows[0]["imagen"] = fotobyte;
            }
        }


        /// <summary>
        /// Maximizes the form, fetches the record and shows it; called only from Empresa_Load.
        /// </summary>
        private void inicio()
        {
            WindowState = System.Windows.Forms.FormWindowState.Maximized;
            DsE = Ws.GetEmpresa();
            // Setting DataSource keeps the DataMember "empresa" set in InitializeComponent, so the
            // boxes bind to the new data set's table.
            EmpresaBindingSource.DataSource = DsE;
            // A local copy is used because DsE is a property and cannot be passed by ref; it is
            // assigned back afterwards.
            var datos = DsE;
            DatosACliente(ref datos);
            DsE = datos;
        }

        private void Button1_Click(object sender, EventArgs e)
        {
        }

        private void AbrirToolStripButton_Click_1(object sender, EventArgs e)
        {
            try
            {
                Close();
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        private void GuardarToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                Cursor = Cursors.WaitCursor;
                // EndEdit commits any pending bound edit first; ClienteADatos then adds the
                // unbound name and the image, so the row is complete before SaveEmpresa.
                EmpresaBindingSource.EndEdit();
                var datos = DsE;
                ClienteADatos(ref datos);
                DsE = datos;
                TxtNomCli.Focus();
                Ws.SaveEmpresa(DsE);
                // AcceptChanges makes the current values the original ones, so the close check
                // finds nothing pending. If SaveEmpresa throws, this line is skipped and the edits
                // stay pending.
                DsE.AcceptChanges();
                Cursor = Cursors.Default;
            }
            catch (Exception ex)
            {
                Cursor = Cursors.Default;
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        /// <summary>
        /// Reloads from Ws and replaces DsE; edits not yet saved are dropped without the prompt
        /// that closing gives.
        /// </summary>
        private void AbrirToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                DsE = Ws.GetEmpresa();
                EmpresaBindingSource.DataSource = DsE;
                var datos = DsE;
                DatosACliente(ref datos);
                DsE = datos;
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        /// <summary>
        /// The Salir button; closing runs Empresa_FormClosed.
        /// </summary>
        private void ToolStripButton1_Click(object sender, EventArgs e)
        {
            try
            {
                Close();
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        private void Button1_Click_2(object sender, EventArgs e)
        {
            try
            {
                // Cancelling the dialog leaves the current logo in place.
                if (OpenFileDialog1.ShowDialog() != DialogResult.OK)
                    return;
                fileName = OpenFileDialog1.FileName;
                // Shows the chosen file in the picture box. SizeMode is not changed here, so it is
                // Zoom only if a stored image set it earlier.
                if (fileName != "")
                    PictureBox1.ImageLocation = fileName;
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        /// <summary>
        /// Any failure while loading, such as an empty table, is shown in a message box, and the
        /// form stays open.
        /// </summary>
        private void Empresa_Load(object sender, EventArgs e)
        {
            try
            {
                inicio();
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }
    }
}
