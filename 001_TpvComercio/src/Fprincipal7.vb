' Holds the designer-side half of a Windows Forms form. It releases the form's component container
' when the form is disposed, and it declares the form's controls and the state fields that the
' rest of the partial class reads and writes. Every control is declared WithEvents, so methods in
' the class can attach to its events through Handles clauses. Nothing here creates, positions or
' fills those controls. Option Explicit On makes every variable in the file need a declaration
' before use.
Option Explicit On

Imports Ayuda
Imports ClassDatos
Imports Infragistics.Win.UltraWinGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Fprincipal7
    Inherits System.Windows.Forms.Form

    'Descartar reemplazos de formulario para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, where disposing is
        ' True; on the finalizer path other managed objects may already be gone, so they are left
        ' alone. The Nothing check covers a container that was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form dispose runs in both cases, so the window handle and inherited resources
        ' are released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' btnfam1 to btnfam7 are a fixed set of seven buttons, so code that walks them by index has
    ''' exactly seven slots to fill.
    ''' </summary>
    Friend WithEvents btnfam1 As System.Windows.Forms.Button
    Friend WithEvents btnfam2 As System.Windows.Forms.Button
    Friend WithEvents btnfam3 As System.Windows.Forms.Button
    Friend WithEvents btnfam4 As System.Windows.Forms.Button
    Friend WithEvents btnfam5 As System.Windows.Forms.Button
    Friend WithEvents btnfam6 As System.Windows.Forms.Button
    Friend WithEvents btnfam7 As System.Windows.Forms.Button
    Friend WithEvents PBflechasig As System.Windows.Forms.PictureBox
    Friend WithEvents PBflechaant As System.Windows.Forms.PictureBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents BtnAbrirCajon As System.Windows.Forms.Button
    Friend WithEvents BtnRetirarCambio As System.Windows.Forms.Button
    Friend WithEvents Btncambio As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnCerrarCaja As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtNumTicket As System.Windows.Forms.Label
    Friend WithEvents LbMesas As System.Windows.Forms.Label
    Friend WithEvents TxtNumMesa As System.Windows.Forms.Label
    Friend WithEvents TxtNumCaja As System.Windows.Forms.Label
    Friend WithEvents TxtFecha As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    ''' <summary>
    ''' This grid comes from the Infragistics UltraWinGrid library, whose namespace is imported at
    ''' the top, so its types can also be named without the full prefix.
    ''' </summary>
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PnCabArticulos As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtTotal As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button

    ''' <summary>
    ''' A BindingSource carries a data source and a current position for bound controls; this field
    ''' is Nothing until code assigns one.
    ''' </summary>
    Private bs As BindingSource
    Private NumTicket As Integer
    ''' <summary>
    ''' Public fields like this one can be read or set by any code holding a reference to the form,
    ''' while the Private fields stay internal to the class.
    ''' </summary>
    Public NumCajaActual As Integer
    Public TotalCambio As Double
    Private CodMesaActual As String

    Public fechaact As String
    Public ACtTP As Boolean
    Public Retorno As String

    Private FormaP As String
    ''' <summary>
    ''' Both fields are declared in one statement and start as Nothing until assigned.
    ''' </summary>
    Private FamiliaMostrada, TicketAnterior As String

    Private ultimoTicket As Integer
    Public Numcomensales As Integer


    Public Numhojasfam As Integer
    Public Numhojassal As Integer
    Private Numhojasbar As Integer
    Public valoreventual As Integer

    ''' <summary>
    ''' UInteger cannot hold negative values, so assigning a negative Integer here raises an
    ''' OverflowException at run time instead of wrapping.
    ''' </summary>
    Private OldWidth, OldHeight As UInteger
    ''' <summary>
    ''' Integer fields declared here and below start at 0, so any counter or index among them begins
    ''' at zero on a new form.
    ''' </summary>
    Private ContProdFam, indiceHoja, HojasFam As Integer
    Private famActual As String
    Private indiceHojaFam, ContFam As Integer
    Private panelFamilia As String
    ''' <summary>
    ''' These two fields are declared together and share the Integer default of 0.
    ''' </summary>
    Private g_hojasalon, g_familiashoja As Integer

End Class
