' Holds the designer-side declarations of a Windows Forms window: it releases its component
' container when disposed, and declares the labels, text boxes, buttons, combo boxes, group boxes
' and picture box the form works with. It also sets up database access. A private Jet OLE DB
' connection points at an Access file named paie.mdb in the application's startup folder, and a
' data adapter field sits alongside it. A row of public Double fields starts at zero on every new
' instance. The connection object is built as a field initializer when the form is constructed,
' but nothing in this class opens it, so its lifetime is left to whoever uses it.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees the base Form cleanup runs even if disposing the component
        ' container throws.
        Try
            ' The disposing flag is False when cleanup comes from the finalizer, so managed
            ' components are touched only on an explicit Dispose. The Nothing check covers a form
            ' whose designer created no components needing disposal.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases the window handle and its child controls, so this call must
            ' run whatever happened above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field hooks any Handles clauses to the control it holds. Assigning a different
    ''' control to the field unhooks the old one and hooks the new one. Friend access lets other
    ''' classes in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ncho As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sbtext As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' The p-numbered labels are declared out of numeric order (p1, p2, p4, p6, p8, p5, p9, p7, p3,
    ''' p10). Locate them by name, not by declaration position.
    ''' </summary>
    Friend WithEvents p1 As System.Windows.Forms.Label
    Friend WithEvents p2 As System.Windows.Forms.Label
    Friend WithEvents p4 As System.Windows.Forms.Label
    Friend WithEvents p6 As System.Windows.Forms.Label
    Friend WithEvents p8 As System.Windows.Forms.Label
    Friend WithEvents p5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents p9 As System.Windows.Forms.Label
    Friend WithEvents p7 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' The labels starting with "mon" form a related group of display fields. The total label
    ''' follows them further down.
    ''' </summary>
    Friend WithEvents exp As System.Windows.Forms.Label
    Friend WithEvents monpri As System.Windows.Forms.Label
    Friend WithEvents montech As System.Windows.Forms.Label
    Friend WithEvents monrisque As System.Windows.Forms.Label
    Friend WithEvents mondoc As System.Windows.Forms.Label
    Friend WithEvents moninsp As System.Windows.Forms.Label
    Friend WithEvents monreg As System.Windows.Forms.Label
    Friend WithEvents mondom As System.Windows.Forms.Label
    Friend WithEvents monadm As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents total As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents joza As System.Windows.Forms.Label
    Friend WithEvents ss As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents imp As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents aaaa As System.Windows.Forms.Label
    Friend WithEvents ne As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents poste As System.Windows.Forms.Label
    Friend WithEvents poss As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a TextBox, unlike the Label fields around it, so its content can be edited by the
    ''' user.
    ''' </summary>
    Friend WithEvents def As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Group boxes act only as visual containers. Controls placed inside them are still declared as
    ''' separate fields of this class.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents fam As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents autre As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents dara As System.Windows.Forms.TextBox
    Friend WithEvents monact As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents p3 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents spri As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents bpri As System.Windows.Forms.Label
    Friend WithEvents irgpri As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents p10 As System.Windows.Forms.Label
    Friend WithEvents ftravail As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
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
    Friend WithEvents datee As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ccp As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents nbre As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents nss As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Both combo boxes are declared without item lists here. Their contents depend on whatever
    ''' fills them at run time.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents n As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The picture box starts empty until an image is assigned to it.
    ''' </summary>
    Friend WithEvents Picbox As System.Windows.Forms.PictureBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents patch As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes the connection Private to Form2. The Jet 4.0 provider reads Access
    ''' .mdb files and runs only in a 32-bit process. Data Source is StartupPath plus "\paie.mdb",
    ''' because StartupPath has no trailing separator. The database file must therefore sit in the
    ''' executable's folder, or any later Open will fail. The Jet OLEDB:Database Password property
    ''' passes the file's database password to the provider.
    ''' </summary>
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & System.Windows.Forms.Application.StartupPath & "\paie.mdb")
    ''' <summary>
    ''' Only declared, so the adapter remains Nothing until code assigns one. Using it before then
    ''' raises a NullReferenceException.
    ''' </summary>
    Dim dp As OleDbDataAdapter

    ''' <summary>
    ''' All the names on this line share the type Double. They are instance fields, so each Form2
    ''' object gets its own set, initialised to 0.0. Two open forms therefore never see each other's
    ''' values.
    ''' </summary>
    Public i, cb, ii, tt, ttt, p, k, kk, vv, cc, mm, hh As Double

    ''' <summary>
    ''' The constructor must call InitializeComponent before anything touches the control fields.
    ''' Until then every WithEvents field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
