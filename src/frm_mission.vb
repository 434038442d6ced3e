' Declares the fields of a Windows Forms dialog: a long set of radio buttons whose names share one
' prefix, one label, and a few string fields for state. Each control is declared WithEvents, so
' handler methods in the partial class can attach to its events through Handles clauses. Each
' control is also Friend, so other code in the same assembly can read its Checked state. One
' string is Shared and Public and so outlives the form, while the other strings are created and
' discarded with each instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_mission
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each radio button here and below is one separate choice. Checking a RadioButton unchecks the
    ''' other radio buttons in the same parent container, so buttons that share a container give at
    ''' most one pick between them.
    ''' </summary>
    Friend WithEvents opt_hsfx_mto As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_malt03 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_malt02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_malt01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_mada As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_kret_rho As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_it As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_el_al As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_cart As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_alg_tu_siz As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_af_i_gr As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Label8 sits among the radio buttons only in declaration order. Declaration order sets
    ''' neither on-screen position nor tab order, which come from each control's Location and
    ''' TabIndex properties.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents opt_hsfx_zentralal As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_zapo As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_westfr08 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_westfr07 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_westfr06 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_westfr05 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_westfr04 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_westfr03 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_westfr02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_westfr01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_westal As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_sval As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_ostal As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_norw02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_norw01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_norm04 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_norm03 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_norm02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_norm01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_kanal08 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_kanal07 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_kanal06 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_kanal05 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_kanal04 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_kanal03 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_kanal02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_kanal01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_got02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_got01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_fin02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_fin01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_biscay As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_berl02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_berl01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_atl02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_atl01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_ard02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_hsfx_ard01 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Being Shared, there is one value for the whole program rather than one per dialog. It
    ''' outlives closing and disposing this form, and the next instance of the form starts with
    ''' whatever was stored last. Because it is also Public, any code may overwrite it, so a reader
    ''' gets the last written value, which need not be this dialog's pick. The editor's save as
    ''' sets it to "" before each showing of the picker.
    ''' </summary>
    Public Shared misDat As String
    ''' <summary>
    ''' Instance field, unlike misDat, so each new dialog gets its own copy. Until it is assigned it
    ''' holds Nothing, and calling a String instance method on it then throws
    ''' NullReferenceException.
    ''' </summary>
    Private briefext As String
    ''' <summary>
    ''' Also per instance and Nothing until it is set. Whatever it holds is lost when the form is
    ''' disposed, while misDat keeps its value.
    ''' </summary>
    Private misext As String
    ''' <summary>
    ''' The brackets let Mod, a Visual Basic operator keyword, serve as a field name. Unqualified
    ''' references to the field need the brackets as well.
    ''' </summary>
    Private [mod] As String
End Class
