Imports GrapeCity.Win.Editors
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f122_宝物編集
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's non-control components; it stays Nothing unless something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 所蔵者名 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton8 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 委託先名 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton9 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lbl文化財指定番号 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 文化財指定番号 As GrapeCity.Win.Editors.GcTextBox

    '宣言

    Dim bds As DataSet
    ''' <summary>
    ''' Class-level Dim is Private, and a DataSet field starts as Nothing, so anything reading it
    ''' before assignment must allow for Nothing.
    ''' </summary>
    Dim ads As DataSet
    ''' <summary>
    ''' Public so the opener can set it before showing the form; left unset it stays 0.
    ''' </summary>
    Public RecordId As Integer
    ''' <summary>
    ''' Public and False by default, so a caller that never sets it gets False.
    ''' </summary>
    Public RecordAdd As Boolean
    ''' <summary>
    ''' Public so the caller can read it after the form closes; it starts as False until the form
    ''' sets it.
    ''' </summary>
    Public SaveClose As Boolean
    ''' <summary>
    ''' Starts at 0 for every new instance, so each form counts from zero.
    ''' </summary>
    Dim SakusyaCnt As Integer
    Dim FileCnt As Integer

    ''' <summary>
    ''' A single reference, Nothing until assigned; assigning it another control replaces the
    ''' earlier reference rather than adding to it.
    ''' </summary>
    Dim SakusyaCtl As GrapeCity.Win.Editors.GcTextBox

    Private Sub UpdateRecord()
    End Sub

    Private Sub SaveRecord()
    End Sub

End Class
