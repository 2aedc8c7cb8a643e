' Declares the controls of a Windows Forms form, along with its data access fields and a set of
' numeric and image fields. The data access fields are a Jet OLE DB connection to paie.mdb, an
' adapter and a dataset. The constructor builds the controls through InitializeComponent. Dispose
' releases the designer's component container and then the base form. The connection, adapter,
' dataset and numeric fields live for as long as the form instance does.
Imports System.Data.OleDb
Imports System.Data
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form22
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler that names them in a Handles
    ''' clause is attached to whatever control is assigned to the field. Assigning a new control
    ''' moves the handler to that control.
    ''' </summary>
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents p10 As System.Windows.Forms.Label
    Friend WithEvents ftravail As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents noma As System.Windows.Forms.TextBox
    Friend WithEvents prea As System.Windows.Forms.TextBox
    Friend WithEvents lieun As System.Windows.Forms.TextBox
    Friend WithEvents daten As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents pref As System.Windows.Forms.TextBox
    Friend WithEvents nomf As System.Windows.Forms.TextBox
    Friend WithEvents adre As System.Windows.Forms.TextBox
    Friend WithEvents dates As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents datee As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ccp As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents nbre As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents nss As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents n As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents patch2 As System.Windows.Forms.Label
    Friend WithEvents patch3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label

    ''' <summary>
    ''' The connection object is created when the form instance is created, but it is not opened
    ''' here. Data Source is built from Application.StartupPath, so paie.mdb must sit in the
    ''' executable's folder.
    ''' </summary>
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & Application.StartupPath & "\paie.mdb")
    ''' <summary>
    ''' Only the adapter's type is declared here, so it holds Nothing until code assigns an
    ''' instance.
    ''' </summary>
    Dim dp As OleDbDataAdapter
    ''' <summary>
    ''' One dataset serves the whole form instance, so every fill through it lands in the same
    ''' object.
    ''' </summary>
    Dim ds As New DataSet

    ''' <summary>
    ''' Each name has its own As clause, so dd is an Integer and the other eleven are Doubles. All
    ''' twelve start at zero and are public, so other forms can read them.
    ''' </summary>
    Public dd As Integer, i As Double, ii As Double, tt As Double, ttt As Double, p As Double, k As Double, kk As Double, vv As Double, cc As Double, mm As Double, hh As Double
    ''' <summary>
    ''' The shared As clause makes both ImageA and ImageB of type Image, and both start as Nothing.
    ''' </summary>
    Private ImageA, ImageB As Image

    ''' <summary>
    ''' InitializeComponent must run first, because until it does every control field above is
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization, so the managed component
            ' container is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
