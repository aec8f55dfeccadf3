/*
 * Shows suppliers in an editable grid on a borderless form that opens maximized. The rows come
 * from a data service and are saved back to it. The Consultar button runs consulta, which replaces
 * the Ds dataset with the service's copy and binds the grid straight to its "proveedores" table.
 * Guardar sends Ds back and marks it unchanged. Nuevo Proveedor opens a Proveedor dialog and
 * reloads afterwards. Salir closes the form, and FormClosed then runs Salir, which offers to save
 * pending edits. Until consulta first runs, the grid is bound to a BindingSource typed on the
 * dataset class rather than to the Ds instance.
 */
namespace Proveedores {
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Windows.Forms;
    using System.Collections;
    
    
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class FrmProveedores : System.Windows.Forms.Form {
        
        /// <summary>
        /// Container for components that need disposal; the BindingSource is created with it, so
        /// disposing the form also disposes the binding source.
        /// </summary>
        private System.ComponentModel.IContainer components;
        
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing) {
            // components stays null if InitializeComponent never ran, and managed objects are
            // released only on an explicit dispose, not from a finalizer.
            if (((disposing == true) 
                        && (this.components != null))) {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }
        
        /// <summary>
        /// Builds the toolbar and the grid's single band. The column keys must match the column
        /// names of the "proveedores" table, including the capital U in ProNUm, for the designed
        /// layout to apply. VisiblePosition reorders the columns: Nº, Nombre, Dirección, Localidad,
        /// CP, CIF / NIF, Provincia, Teléfono, a hidden Fax column, then E-mail. The band lets
        /// users add and edit rows but not delete them. With UpdateMode OnCellChangeOrLostFocus, a
        /// cell edit is written to its row as soon as the cell changes or the grid loses focus, so
        /// Ds.HasChanges already sees it when the form closes.
        /// </summary>
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent() {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FrmProveedores));
            Infragistics.Win.UltraWinGrid.UltraGridBand UltraGrid1_DisplayLayout_Band0 = new Infragistics.Win.UltraWinGrid.UltraGridBand("proveedores", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProLoc");
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProNUm");
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProNom");
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProDir");
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProTel");
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProNif");
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column7 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProCpo");
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column8 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProFax");
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column9 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProPro");
            Infragistics.Win.UltraWinGrid.UltraGridColumn UltraGrid1_DisplayLayout_Band0_Column10 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProEma");
            Infragistics.Win.Appearance UltraGrid1_DisplayLayout_Override_HeaderAppearance = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance UltraGrid1_DisplayLayout_Override_RowSelectorAppearance = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance UltraGrid1_DisplayLayout_Override_RowSelectorHeaderAppearance = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance UltraGrid1_DisplayLayout_Override_TemplateAddRowAppearance = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            this.ToolStrip1 = new System.Windows.Forms.ToolStrip();
            this.ToolStripSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            this.ToolStripButton1 = new System.Windows.Forms.ToolStripButton();
            this.ToolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            this.AbrirToolStripButton = new System.Windows.Forms.ToolStripButton();
            this.ToolStripSeparator3 = new System.Windows.Forms.ToolStripSeparator();
            this.GuardarToolStripButton = new System.Windows.Forms.ToolStripButton();
            this.ToolStripSeparator4 = new System.Windows.Forms.ToolStripSeparator();
            this.ImprimirToolStripButton = new System.Windows.Forms.ToolStripButton();
            this.toolStripSeparator = new System.Windows.Forms.ToolStripSeparator();
            this.ToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            this.Panel1 = new System.Windows.Forms.Panel();
            this.UltraGrid1 = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.ProveedoresBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.ToolStrip1.SuspendLayout();
            this.Panel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.UltraGrid1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ProveedoresBindingSource)).BeginInit();
            this.SuspendLayout();
            // 
            // ToolStrip1
            // 
            this.ToolStrip1.AutoSize = false;
            this.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue;
            this.ToolStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.ToolStripSeparator1,
            this.ToolStripButton1,
            this.ToolStripSeparator2,
            this.AbrirToolStripButton,
            this.ToolStripSeparator3,
            this.GuardarToolStripButton,
            this.ToolStripSeparator4,
            this.ImprimirToolStripButton,
            this.toolStripSeparator,
            this.ToolStripLabel1});
            this.ToolStrip1.Location = new System.Drawing.Point(0, 0);
            this.ToolStrip1.Name = "ToolStrip1";
            this.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System;
            this.ToolStrip1.Size = new System.Drawing.Size(964, 54);
            this.ToolStrip1.TabIndex = 0;
            this.ToolStrip1.Text = "ToolStrip1";
            // 
            // ToolStripSeparator1
            // 
            this.ToolStripSeparator1.Name = "ToolStripSeparator1";
            this.ToolStripSeparator1.Size = new System.Drawing.Size(6, 54);
            // 
            // ToolStripButton1
            // 
            this.ToolStripButton1.AutoSize = false;
            this.ToolStripButton1.Font = new System.Drawing.Font("Tahoma", 10F);
            this.ToolStripButton1.Image = ((System.Drawing.Image)(resources.GetObject("ToolStripButton1.Image")));
            this.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.ToolStripButton1.Name = "ToolStripButton1";
            this.ToolStripButton1.Size = new System.Drawing.Size(70, 51);
            this.ToolStripButton1.Text = "&Salir";
            this.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            // 
            // ToolStripSeparator2
            // 
            this.ToolStripSeparator2.Name = "ToolStripSeparator2";
            this.ToolStripSeparator2.Size = new System.Drawing.Size(6, 54);
            // 
            // AbrirToolStripButton
            // 
            this.AbrirToolStripButton.Font = new System.Drawing.Font("Tahoma", 10F);
            this.AbrirToolStripButton.Image = ((System.Drawing.Image)(resources.GetObject("AbrirToolStripButton.Image")));
            this.AbrirToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.AbrirToolStripButton.Name = "AbrirToolStripButton";
            this.AbrirToolStripButton.Size = new System.Drawing.Size(70, 51);
            this.AbrirToolStripButton.Text = "&Consultar";
            this.AbrirToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            // 
            // ToolStripSeparator3
            // 
            this.ToolStripSeparator3.Name = "ToolStripSeparator3";
            this.ToolStripSeparator3.Size = new System.Drawing.Size(6, 54);
            // 
            // GuardarToolStripButton
            // 
            this.GuardarToolStripButton.Font = new System.Drawing.Font("Tahoma", 10F);
            this.GuardarToolStripButton.Image = ((System.Drawing.Image)(resources.GetObject("GuardarToolStripButton.Image")));
            this.GuardarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.GuardarToolStripButton.Name = "GuardarToolStripButton";
            this.GuardarToolStripButton.Size = new System.Drawing.Size(61, 51);
            this.GuardarToolStripButton.Text = "&Guardar";
            this.GuardarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            // 
            // ToolStripSeparator4
            // 
            this.ToolStripSeparator4.Name = "ToolStripSeparator4";
            this.ToolStripSeparator4.Size = new System.Drawing.Size(6, 54);
            // 
            // ImprimirToolStripButton
            // 
            this.ImprimirToolStripButton.Font = new System.Drawing.Font("Tahoma", 10F);
            this.ImprimirToolStripButton.Image = ((System.Drawing.Image)(resources.GetObject("ImprimirToolStripButton.Image")));
            this.ImprimirToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.ImprimirToolStripButton.Name = "ImprimirToolStripButton";
            this.ImprimirToolStripButton.Size = new System.Drawing.Size(120, 51);
            this.ImprimirToolStripButton.Text = "&Nuevo Proveedor";
            this.ImprimirToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            // 
            // toolStripSeparator
            // 
            this.toolStripSeparator.Name = "toolStripSeparator";
            this.toolStripSeparator.Size = new System.Drawing.Size(6, 54);
            // 
            // ToolStripLabel1
            // 
            this.ToolStripLabel1.BackColor = System.Drawing.Color.AliceBlue;
            this.ToolStripLabel1.Font = new System.Drawing.Font("Arial", 18F);
            this.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(64)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
            this.ToolStripLabel1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None;
            this.ToolStripLabel1.Margin = new System.Windows.Forms.Padding(50, 1, 0, 2);
            this.ToolStripLabel1.Name = "ToolStripLabel1";
            this.ToolStripLabel1.Size = new System.Drawing.Size(350, 51);
            this.ToolStripLabel1.Text = "GESTIÓN DE PROVEEDORES";
            // 
            // Panel1
            // 
            this.Panel1.Controls.Add(this.UltraGrid1);
            this.Panel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Panel1.Location = new System.Drawing.Point(0, 54);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new System.Drawing.Size(964, 453);
            this.Panel1.TabIndex = 1;
            // 
            // UltraGrid1
            // 
            this.UltraGrid1.DataSource = this.ProveedoresBindingSource;
            // 
            // UltraGrid1.DisplayLayout
            // 
            appearance1.BackColor = System.Drawing.Color.White;
            appearance1.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(233)))), ((int)(((byte)(242)))), ((int)(((byte)(199)))));
            appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal;
            this.UltraGrid1.DisplayLayout.Appearance = appearance1;
            this.UltraGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            UltraGrid1_DisplayLayout_Band0_Column1.Header.Caption = "Localidad";
            UltraGrid1_DisplayLayout_Band0_Column1.Header.VisiblePosition = 3;
            UltraGrid1_DisplayLayout_Band0_Column1.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(145, 23);
            UltraGrid1_DisplayLayout_Band0_Column1.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(145, 29);
            UltraGrid1_DisplayLayout_Band0_Column1.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(142, 18);
            UltraGrid1_DisplayLayout_Band0_Column1.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(142, 20);
            UltraGrid1_DisplayLayout_Band0_Column1.Width = 148;
            UltraGrid1_DisplayLayout_Band0_Column2.Header.Caption = "Nº";
            UltraGrid1_DisplayLayout_Band0_Column2.Header.VisiblePosition = 0;
            UltraGrid1_DisplayLayout_Band0_Column2.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(41, 23);
            UltraGrid1_DisplayLayout_Band0_Column2.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(65, 29);
            UltraGrid1_DisplayLayout_Band0_Column2.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(41, 18);
            UltraGrid1_DisplayLayout_Band0_Column2.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(41, 20);
            UltraGrid1_DisplayLayout_Band0_Column2.Width = 42;
            UltraGrid1_DisplayLayout_Band0_Column3.Header.Caption = "Nombre";
            UltraGrid1_DisplayLayout_Band0_Column3.Header.VisiblePosition = 1;
            UltraGrid1_DisplayLayout_Band0_Column3.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(155, 23);
            UltraGrid1_DisplayLayout_Band0_Column3.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(155, 29);
            UltraGrid1_DisplayLayout_Band0_Column3.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(152, 18);
            UltraGrid1_DisplayLayout_Band0_Column3.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(152, 20);
            UltraGrid1_DisplayLayout_Band0_Column3.Width = 154;
            UltraGrid1_DisplayLayout_Band0_Column4.Header.Caption = "Dirección";
            UltraGrid1_DisplayLayout_Band0_Column4.Header.VisiblePosition = 2;
            UltraGrid1_DisplayLayout_Band0_Column4.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(146, 23);
            UltraGrid1_DisplayLayout_Band0_Column4.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(146, 29);
            UltraGrid1_DisplayLayout_Band0_Column4.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(143, 18);
            UltraGrid1_DisplayLayout_Band0_Column4.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(143, 20);
            UltraGrid1_DisplayLayout_Band0_Column4.Width = 168;
            UltraGrid1_DisplayLayout_Band0_Column5.Header.Caption = "Teléfono";
            UltraGrid1_DisplayLayout_Band0_Column5.Header.VisiblePosition = 7;
            UltraGrid1_DisplayLayout_Band0_Column5.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(97, 23);
            UltraGrid1_DisplayLayout_Band0_Column5.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(97, 29);
            UltraGrid1_DisplayLayout_Band0_Column5.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(95, 18);
            UltraGrid1_DisplayLayout_Band0_Column5.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(89, 20);
            UltraGrid1_DisplayLayout_Band0_Column5.Width = 109;
            UltraGrid1_DisplayLayout_Band0_Column6.Header.Caption = "CIF / NIF";
            UltraGrid1_DisplayLayout_Band0_Column6.Header.VisiblePosition = 5;
            UltraGrid1_DisplayLayout_Band0_Column6.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(94, 23);
            UltraGrid1_DisplayLayout_Band0_Column6.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(94, 29);
            UltraGrid1_DisplayLayout_Band0_Column6.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(91, 18);
            UltraGrid1_DisplayLayout_Band0_Column6.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(84, 20);
            UltraGrid1_DisplayLayout_Band0_Column6.Width = 110;
            UltraGrid1_DisplayLayout_Band0_Column7.Header.Caption = "CP";
            UltraGrid1_DisplayLayout_Band0_Column7.Header.VisiblePosition = 4;
            UltraGrid1_DisplayLayout_Band0_Column7.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(58, 23);
            UltraGrid1_DisplayLayout_Band0_Column7.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(58, 29);
            UltraGrid1_DisplayLayout_Band0_Column7.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(57, 18);
            UltraGrid1_DisplayLayout_Band0_Column7.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(57, 20);
            UltraGrid1_DisplayLayout_Band0_Column7.Width = 61;
            UltraGrid1_DisplayLayout_Band0_Column8.Header.Caption = "Fax";
            UltraGrid1_DisplayLayout_Band0_Column8.Header.VisiblePosition = 8;
            UltraGrid1_DisplayLayout_Band0_Column8.Hidden = true;
            UltraGrid1_DisplayLayout_Band0_Column8.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(0, 0);
            UltraGrid1_DisplayLayout_Band0_Column8.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(0, 0);
            UltraGrid1_DisplayLayout_Band0_Column8.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(101, 18);
            UltraGrid1_DisplayLayout_Band0_Column8.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(101, 20);
            UltraGrid1_DisplayLayout_Band0_Column9.Header.Caption = "Provincia";
            UltraGrid1_DisplayLayout_Band0_Column9.Header.VisiblePosition = 6;
            UltraGrid1_DisplayLayout_Band0_Column9.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(81, 23);
            UltraGrid1_DisplayLayout_Band0_Column9.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(81, 29);
            UltraGrid1_DisplayLayout_Band0_Column9.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(79, 18);
            UltraGrid1_DisplayLayout_Band0_Column9.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(79, 20);
            UltraGrid1_DisplayLayout_Band0_Column9.Width = 108;
            UltraGrid1_DisplayLayout_Band0_Column10.Header.Caption = "E-mail";
            UltraGrid1_DisplayLayout_Band0_Column10.Header.VisiblePosition = 9;
            UltraGrid1_DisplayLayout_Band0_Column10.RowLayoutColumnInfo.ActualCellSize = new System.Drawing.Size(131, 23);
            UltraGrid1_DisplayLayout_Band0_Column10.RowLayoutColumnInfo.ActualLabelSize = new System.Drawing.Size(131, 29);
            UltraGrid1_DisplayLayout_Band0_Column10.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(128, 18);
            UltraGrid1_DisplayLayout_Band0_Column10.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(101, 20);
            UltraGrid1_DisplayLayout_Band0.Columns.AddRange(new object[] {
            UltraGrid1_DisplayLayout_Band0_Column1,
            UltraGrid1_DisplayLayout_Band0_Column2,
            UltraGrid1_DisplayLayout_Band0_Column3,
            UltraGrid1_DisplayLayout_Band0_Column4,
            UltraGrid1_DisplayLayout_Band0_Column5,
            UltraGrid1_DisplayLayout_Band0_Column6,
            UltraGrid1_DisplayLayout_Band0_Column7,
            UltraGrid1_DisplayLayout_Band0_Column8,
            UltraGrid1_DisplayLayout_Band0_Column9,
            UltraGrid1_DisplayLayout_Band0_Column10});
            UltraGrid1_DisplayLayout_Band0.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes;
            UltraGrid1_DisplayLayout_Band0.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            UltraGrid1_DisplayLayout_Band0.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True;
            UltraGrid1_DisplayLayout_Band0.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            UltraGrid1_DisplayLayout_Override_HeaderAppearance.BackColor = System.Drawing.Color.LightSkyBlue;
            UltraGrid1_DisplayLayout_Override_HeaderAppearance.BackColor2 = System.Drawing.Color.LightSkyBlue;
            UltraGrid1_DisplayLayout_Band0.Override.HeaderAppearance = UltraGrid1_DisplayLayout_Override_HeaderAppearance;
            UltraGrid1_DisplayLayout_Band0.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            UltraGrid1_DisplayLayout_Override_RowSelectorAppearance.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(192)))), ((int)(((byte)(255)))));
            UltraGrid1_DisplayLayout_Override_RowSelectorAppearance.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(192)))), ((int)(((byte)(255)))));
            UltraGrid1_DisplayLayout_Band0.Override.RowSelectorAppearance = UltraGrid1_DisplayLayout_Override_RowSelectorAppearance;
            UltraGrid1_DisplayLayout_Override_RowSelectorHeaderAppearance.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(192)))), ((int)(((byte)(255)))));
            UltraGrid1_DisplayLayout_Override_RowSelectorHeaderAppearance.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(192)))), ((int)(((byte)(255)))));
            UltraGrid1_DisplayLayout_Band0.Override.RowSelectorHeaderAppearance = UltraGrid1_DisplayLayout_Override_RowSelectorHeaderAppearance;
            UltraGrid1_DisplayLayout_Band0.Override.RowSelectorStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            UltraGrid1_DisplayLayout_Band0.Override.RowSelectorWidth = 25;
            UltraGrid1_DisplayLayout_Override_TemplateAddRowAppearance.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(224)))), ((int)(((byte)(224)))), ((int)(((byte)(224)))));
            UltraGrid1_DisplayLayout_Override_TemplateAddRowAppearance.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(224)))), ((int)(((byte)(224)))), ((int)(((byte)(224)))));
            UltraGrid1_DisplayLayout_Band0.Override.TemplateAddRowAppearance = UltraGrid1_DisplayLayout_Override_TemplateAddRowAppearance;
            UltraGrid1_DisplayLayout_Band0.UseRowLayout = true;
            this.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGrid1_DisplayLayout_Band0);
            this.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.UltraGrid1.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.None;
            appearance5.BackColor = System.Drawing.Color.LightSteelBlue;
            appearance5.BackColor2 = System.Drawing.Color.Lavender;
            appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.UltraGrid1.DisplayLayout.GroupByBox.Appearance = appearance5;
            this.UltraGrid1.DisplayLayout.GroupByBox.Prompt = "Arrastra aquí las cabeceras de las columnas para agrupar datos";
            this.UltraGrid1.DisplayLayout.InterBandSpacing = 10;
            this.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1;
            this.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1;
            appearance6.BackColor = System.Drawing.Color.Transparent;
            this.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = appearance6;
            this.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            appearance7.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(233)))), ((int)(((byte)(242)))), ((int)(((byte)(199)))));
            appearance7.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(170)))), ((int)(((byte)(184)))), ((int)(((byte)(131)))));
            appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance7.ForeColor = System.Drawing.Color.Black;
            appearance7.TextHAlignAsString = "Left";
            appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent;
            this.UltraGrid1.DisplayLayout.Override.HeaderAppearance = appearance7;
            this.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance8.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(170)))), ((int)(((byte)(184)))), ((int)(((byte)(131)))));
            this.UltraGrid1.DisplayLayout.Override.RowAppearance = appearance8;
            appearance2.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(233)))), ((int)(((byte)(242)))), ((int)(((byte)(199)))));
            appearance2.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(170)))), ((int)(((byte)(184)))), ((int)(((byte)(131)))));
            appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.UltraGrid1.DisplayLayout.Override.RowSelectorAppearance = appearance2;
            this.UltraGrid1.DisplayLayout.Override.RowSelectorWidth = 12;
            appearance9.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(170)))), ((int)(((byte)(184)))), ((int)(((byte)(131)))));
            appearance9.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(233)))), ((int)(((byte)(242)))), ((int)(((byte)(199)))));
            appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance9.ForeColor = System.Drawing.Color.Black;
            this.UltraGrid1.DisplayLayout.Override.SelectedRowAppearance = appearance9;
            this.UltraGrid1.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(((int)(((byte)(170)))), ((int)(((byte)(184)))), ((int)(((byte)(131)))));
            this.UltraGrid1.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Solid;
            this.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.UltraGrid1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.UltraGrid1.Font = new System.Drawing.Font("Microsoft Sans Serif", 11F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.UltraGrid1.Location = new System.Drawing.Point(0, 0);
            this.UltraGrid1.Name = "UltraGrid1";
            this.UltraGrid1.Size = new System.Drawing.Size(964, 453);
            this.UltraGrid1.TabIndex = 0;
            this.UltraGrid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus;
            this.UltraGrid1.UseFlatMode = Infragistics.Win.DefaultableBoolean.True;
            this.UltraGrid1.UseOsThemes = Infragistics.Win.DefaultableBoolean.False;
            // 
            // ProveedoresBindingSource
            // 
            this.ProveedoresBindingSource.DataMember = "proveedores";
            this.ProveedoresBindingSource.DataSource = typeof(ClassDatos.DsProveedores);
            // 
            // FrmProveedores
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit;
            this.ClientSize = new System.Drawing.Size(964, 507);
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.ToolStrip1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Name = "FrmProveedores";
            this.Text = "FrmProveedores";
            this.ToolStrip1.ResumeLayout(false);
            this.ToolStrip1.PerformLayout();
            this.Panel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.UltraGrid1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ProveedoresBindingSource)).EndInit();
            this.ResumeLayout(false);
        }
        
        /// <summary>
        /// Each control is exposed through a property over a private field. The setters are
        /// synchronized on the instance. Controls without handlers just store the value.
        /// </summary>
        internal virtual System.Windows.Forms.ToolStrip ToolStrip1 {
            get {
                return this._ToolStrip1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ToolStrip1 = value;
            }
        }
        
        internal virtual System.Windows.Forms.ToolStripButton AbrirToolStripButton {
            get {
                return this._AbrirToolStripButton;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                // Unhooks the handler from the button being replaced before storing the new one.
                // This keeps the old button from still running the handler, and keeps the handler
                // from being attached twice when the same button is assigned again.
                if ((this._AbrirToolStripButton != null)) {
                    this._AbrirToolStripButton.Click -= new System.EventHandler(this.AbrirToolStripButton_Click);
                }
                this._AbrirToolStripButton = value;
                if ((this._AbrirToolStripButton != null)) {
                    this._AbrirToolStripButton.Click += new System.EventHandler(this.AbrirToolStripButton_Click);
                }
            }
        }
        
        internal virtual System.Windows.Forms.ToolStripButton GuardarToolStripButton {
            get {
                return this._GuardarToolStripButton;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if ((this._GuardarToolStripButton != null)) {
                    this._GuardarToolStripButton.Click -= new System.EventHandler(this.GuardarToolStripButton_Click);
                }
                this._GuardarToolStripButton = value;
                if ((this._GuardarToolStripButton != null)) {
                    this._GuardarToolStripButton.Click += new System.EventHandler(this.GuardarToolStripButton_Click);
                }
            }
        }
        
        /// <summary>
        /// This button is captioned "Nuevo Proveedor"; its click opens the supplier entry dialog,
        /// not a print action.
        /// </summary>
        internal virtual System.Windows.Forms.ToolStripButton ImprimirToolStripButton {
            get {
                return this._ImprimirToolStripButton;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if ((this._ImprimirToolStripButton != null)) {
                    this._ImprimirToolStripButton.Click -= new System.EventHandler(this.ImprimirToolStripButton_Click);
                }
                this._ImprimirToolStripButton = value;
                if ((this._ImprimirToolStripButton != null)) {
                    this._ImprimirToolStripButton.Click += new System.EventHandler(this.ImprimirToolStripButton_Click);
                }
            }
        }
        
        internal virtual System.Windows.Forms.ToolStripSeparator toolStripSeparator {
            get {
                return this._toolStripSeparator;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._toolStripSeparator = value;
            }
        }
        
        internal virtual System.Windows.Forms.Panel Panel1 {
            get {
                return this._Panel1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Panel1 = value;
            }
        }
        
        internal virtual Infragistics.Win.UltraWinGrid.UltraGrid UltraGrid1 {
            get {
                return this._UltraGrid1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._UltraGrid1 = value;
            }
        }
        
        internal virtual System.Windows.Forms.BindingSource ProveedoresBindingSource {
            get {
                return this._ProveedoresBindingSource;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ProveedoresBindingSource = value;
            }
        }
        
        /// <summary>
        /// The toolbar button captioned "&amp;Salir"; its click handler closes the form.
        /// </summary>
        internal virtual System.Windows.Forms.ToolStripButton ToolStripButton1 {
            get {
                return this._ToolStripButton1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if ((this._ToolStripButton1 != null)) {
                    this._ToolStripButton1.Click -= new System.EventHandler(this.ToolStripButton1_Click);
                }
                this._ToolStripButton1 = value;
                if ((this._ToolStripButton1 != null)) {
                    this._ToolStripButton1.Click += new System.EventHandler(this.ToolStripButton1_Click);
                }
            }
        }
        
        internal virtual System.Windows.Forms.ToolStripSeparator ToolStripSeparator1 {
            get {
                return this._ToolStripSeparator1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ToolStripSeparator1 = value;
            }
        }
        
        internal virtual System.Windows.Forms.ToolStripSeparator ToolStripSeparator2 {
            get {
                return this._ToolStripSeparator2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ToolStripSeparator2 = value;
            }
        }
        
        internal virtual System.Windows.Forms.ToolStripSeparator ToolStripSeparator3 {
            get {
                return this._ToolStripSeparator3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ToolStripSeparator3 = value;
            }
        }
        
        internal virtual System.Windows.Forms.ToolStripSeparator ToolStripSeparator4 {
            get {
                return this._ToolStripSeparator4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ToolStripSeparator4 = value;
            }
        }
        
        internal virtual System.Windows.Forms.ToolStripLabel ToolStripLabel1 {
            get {
                return this._ToolStripLabel1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ToolStripLabel1 = value;
            }
        }
        
        private System.Windows.Forms.ToolStrip _ToolStrip1;
        
        private System.Windows.Forms.ToolStripButton _AbrirToolStripButton;
        
        private System.Windows.Forms.ToolStripButton _GuardarToolStripButton;
        
        private System.Windows.Forms.ToolStripButton _ImprimirToolStripButton;
        
        private System.Windows.Forms.ToolStripSeparator _toolStripSeparator;
        
        private System.Windows.Forms.Panel _Panel1;
        
        private Infragistics.Win.UltraWinGrid.UltraGrid _UltraGrid1;
        
        private System.Windows.Forms.BindingSource _ProveedoresBindingSource;
        
        private System.Windows.Forms.ToolStripButton _ToolStripButton1;
        
        private System.Windows.Forms.ToolStripSeparator _ToolStripSeparator1;
        
        private System.Windows.Forms.ToolStripSeparator _ToolStripSeparator2;
        
        private System.Windows.Forms.ToolStripSeparator _ToolStripSeparator3;
        
        private System.Windows.Forms.ToolStripSeparator _ToolStripSeparator4;
        
        private System.Windows.Forms.ToolStripLabel _ToolStripLabel1;
        
        /// <summary>
        /// Data service shared by consulta, Guardar and Salir; GetProveedores supplies the dataset
        /// and SaveProveedores receives it.
        /// </summary>
        private ClassDatos.Service Ws;
        
        /// <summary>
        /// Table name used to pick the grid's table out of Ds. It is the same name as the designed
        /// band key and the binding source's DataMember.
        /// </summary>
        private string Dm;
        
        /// <summary>
        /// Current working dataset. consulta replaces it without checking for pending edits, so
        /// unsaved changes in the previous instance are lost on each reload.
        /// </summary>
        private ClassDatos.DsProveedores Ds;
        
        /// <summary>
        /// Each constructed form adds a weak reference here, so the list does not keep closed forms
        /// alive, but it gains one entry per form ever created.
        /// </summary>
        static System.Collections.ArrayList __ENCList = new System.Collections.ArrayList();
        
        /// <summary>
        /// The fields are set before InitializeComponent runs. InitializeComponent then assigns the
        /// button properties, whose setters attach the Click handlers.
        /// </summary>
        public FrmProveedores() {
            this.Load += new System.EventHandler(this.FrmProveedores_Load);
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.FrmProveedores_FormClosed);
            __ENCList.Add(new System.WeakReference(this));
            this.Ws = new ClassDatos.Service();
            this.Dm = "proveedores";
            this.Ds = new ClassDatos.DsProveedores();
            this.InitializeComponent();
        }
        
        /// <summary>
        /// Combined with FormBorderStyle.None set in InitializeComponent, maximizing makes the form
        /// fill the screen without a title bar.
        /// </summary>
        private void FrmProveedores_Load(object sender, System.EventArgs e) {
            try {
                this.WindowState = System.Windows.Forms.FormWindowState.Maximized;
            }
            catch (System.Exception exc) {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(exc);
                System.Exception ex = exc;
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }
        
        /// <summary>
        /// Close raises FormClosed, so the save prompt in Salir runs after this.
        /// </summary>
        private void ToolStripButton1_Click(object sender, System.EventArgs e) {
            try {
                this.Close();
            }
            catch (System.Exception exc) {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(exc);
                System.Exception ex = exc;
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }
        
        /// <summary>
        /// Example: the user edits one phone number and presses Salir. Close fires FormClosed,
        /// which calls this method. HasChanges is true, so the prompt appears; Yes sends Ds to the
        /// service and No keeps nothing. Because the form is already closed at that point, neither
        /// answer keeps the window open.
        /// </summary>
        private void Salir() {
            if (this.Ds.HasChanges()) {
                Microsoft.VisualBasic.MsgBoxResult myResult = Microsoft.VisualBasic.Interaction.MsgBox("Hay modificaciones pendientes. ¿ Desea guardar los cambios ?", Microsoft.VisualBasic.MsgBoxStyle.YesNo, null);
                if ((myResult == Microsoft.VisualBasic.MsgBoxResult.Yes)) {
                    // The cursor is reset only if the save returns; if SaveProveedores throws, the
                    // catch in FrmProveedores_FormClosed restores it.
                    this.Cursor = System.Windows.Forms.Cursors.WaitCursor;
                    // Unlike Guardar, no AcceptChanges follows, because the form is going away.
                    this.Ws.SaveProveedores(this.Ds);
                    this.Cursor = System.Windows.Forms.Cursors.Default;
                }
            }
            else {
                this.Close();
            }
        }
        
        /// <summary>
        /// Sends the whole dataset to the service, then accepts the changes so every row becomes
        /// Unchanged and HasChanges turns false. The close prompt then stays silent until the next
        /// edit.
        /// </summary>
        private void GuardarToolStripButton_Click(object sender, System.EventArgs e) {
            try {
                this.Cursor = System.Windows.Forms.Cursors.WaitCursor;
                this.Ws.SaveProveedores(this.Ds);
                // Runs only after SaveProveedores returns. If the save throws, this is skipped, so
                // the edits stay pending and the close prompt offers them again.
                this.Ds.AcceptChanges();
                this.Cursor = System.Windows.Forms.Cursors.Default;
            }
            catch (System.Exception exc) {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(exc);
                System.Exception ex = exc;
                // Restores the cursor here because the try block's reset was skipped by the
                // exception.
                this.Cursor = System.Windows.Forms.Cursors.Default;
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }
        
        /// <summary>
        /// Runs after the form has closed; any error from saving is only shown in a message box.
        /// </summary>
        private void FrmProveedores_FormClosed(object sender, System.Windows.Forms.FormClosedEventArgs e) {
            try {
                this.Salir();
            }
            catch (System.Exception exc) {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(exc);
                System.Exception ex = exc;
                this.Cursor = System.Windows.Forms.Cursors.Default;
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }
        
        /// <summary>
        /// Any failure from the service call is shown in a message box and leaves the grid as it
        /// was.
        /// </summary>
        private void AbrirToolStripButton_Click(object sender, System.EventArgs e) {
            try {
                this.consulta();
            }
            catch (System.Exception exc) {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(exc);
                System.Exception ex = exc;
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }
        
        private void consulta() {
            // Replaces the dataset with a fresh copy from the service. The grid is then bound
            // directly to its table, replacing the BindingSource as data source, so later edits go
            // into this Ds.
            this.Ds = this.Ws.GetProveedores();
            this.UltraGrid1.DataSource = this.Ds.Tables[this.Dm];
        }
        
        /// <summary>
        /// The dialog is shown modally and disposed by the using block once it closes. The grid
        /// reloads only when the dialog's r field is 1. This handler has no try/catch, so a failure
        /// in consulta here is not caught in this method.
        /// </summary>
        private void ImprimirToolStripButton_Click(object sender, System.EventArgs e) {
            using (Proveedor f1 = new Proveedor()) {
                f1.ShowDialog();
                if ((f1.r == 1)) {
                    // Reloading replaces Ds, so any unsaved edits made in the grid before adding a
                    // supplier are dropped.
                    this.consulta();
                }
            }
        }
    }
}
