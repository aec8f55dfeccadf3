/*
 * Form for adding one supplier. Pressing Enter anywhere on the form, or clicking Aceptar, runs
 * ProcAceptar. ProcAceptar asks Cdatos for the highest supplier number, inserts the typed fields
 * under that number plus one, and closes the form only when the insert returns 1. An exception on
 * either path is shown in a message box instead of propagating. r keeps the last insert's result
 * for the caller to read.
 */
using System;
using System.Windows.Forms;

namespace Proveedores
{
    // Alta de proveedor: FrmProveedores la abre con ShowDialog y vuelve a consultar cuando r = 1.
    public partial class Proveedor : Form
    {
        private Ayuda.Datos Cdatos = new Ayuda.Datos();
        /// <summary>
        /// Stays 0 if the form is cancelled before any attempt, since an int field starts at 0.
        /// </summary>
        public int r;

        public Proveedor()
        {
            InitializeComponent();
        }

        private void Proveedor_KeyDown(object sender, KeyEventArgs e)
        {
            try
            {
                if (e.KeyCode == Keys.Enter)
                {
                    ProcAceptar();
                }
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        private void Proveedor_Load(object sender, EventArgs e)
        {
            // Without KeyPreview, an Enter pressed inside a text box would go only to that box and
            // never reach Proveedor_KeyDown.
            KeyPreview = true;
        }

        private void BtnAceptar_Click(object sender, EventArgs e)
        {
            try
            {
                ProcAceptar();
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.Interaction.MsgBox(ex.Message);
            }
        }

        private void ProcAceptar()
        {
            // El nuevo proveedor lleva el número más alto existente más uno.
            int Numpro = Cdatos.GetMaxNumProveedor();
            // Every text goes in as typed, empty ones included; for example, a highest number of
            // 41 gives the new supplier number 42.
            r = Cdatos.AsignarProveedor(Numpro + 1, TxtNomPro.Text, TxtDirPro.Text, TxtLocPro.Text, TxtProPro.Text, TxtCPoPro.Text, TxtNifPro.Text,
                                        TxtTelPro.Text, TxtFaxPro.Text, TxtMaiPro.Text);
            if (r == 1)
            {
                Close();
            }
            else
            {
                // A result other than 1 leaves the form open with the fields intact, so the user
                // can try again.
                Microsoft.VisualBasic.Interaction.MsgBox("Ha fallado el alta de proveedor. Inténtelo de nuevo");
            }
        }

        private void BtnCancelar_Click(object sender, EventArgs e)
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
    }
}
