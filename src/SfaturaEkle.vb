' Designer-generated half of a Windows form: the constructor only calls InitializeComponent,
' Dispose tears down the components container, and the Friend WithEvents fields hold the form's
' controls so Handles clauses in the partial class can bind to their events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SfaturaEkle
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no designer component needed a container, so the check
        ' avoids a NullReferenceException; when disposing is False, as during finalization,
        ' managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base Form still releases its handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents makes Handles clauses follow the field, so assigning a new control rewires its
    ''' handlers automatically.
    ''' </summary>
    Friend WithEvents BCariKodu_Bul As System.Windows.Forms.Button
    Friend WithEvents BÜnvan1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Bünvan2 As System.Windows.Forms.TextBox
    Friend WithEvents BAdres1 As System.Windows.Forms.TextBox
    Friend WithEvents BAdres2 As System.Windows.Forms.TextBox
    Friend WithEvents BYeniBelgeNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents İskontoDeg As System.Windows.Forms.CheckBox
    Friend WithEvents klavye_isk As System.Windows.Forms.Panel
    Friend WithEvents Klavye_isk_Not1 As System.Windows.Forms.Label
    Friend WithEvents KK10 As System.Windows.Forms.Button
    Friend WithEvents klavye_isk_veri1 As System.Windows.Forms.TextBox
    Friend WithEvents KK11 As System.Windows.Forms.Button
    Friend WithEvents KKOK As System.Windows.Forms.Button
    Friend WithEvents KKDEL As System.Windows.Forms.Button
    Friend WithEvents KK9 As System.Windows.Forms.Button
    Friend WithEvents KK8 As System.Windows.Forms.Button
    Friend WithEvents KK7 As System.Windows.Forms.Button
    Friend WithEvents KK6 As System.Windows.Forms.Button
    Friend WithEvents KK5 As System.Windows.Forms.Button
    Friend WithEvents KK4 As System.Windows.Forms.Button
    Friend WithEvents KK3 As System.Windows.Forms.Button
    Friend WithEvents KK2 As System.Windows.Forms.Button
    Friend WithEvents KK1 As System.Windows.Forms.Button

End Class
