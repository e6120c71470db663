Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' VB bounds are inclusive, so (10) gives 11 slots, indexes 0 to 10.
    ''' </summary>
    Private i_qwes(10) As Integer

    ''' <summary>
    ''' Set once when the form is constructed, not when it is shown.
    ''' </summary>
    Private d1 As DateTime = DateTime.Now
    Private num_log_operations(20) As Integer
    Private num_log_variables(10) As Integer

    Private num_skobok(20, 2) As Integer

    Private log_result(9) As Integer
    Private priory_op(10) As String
    Private qwes(11, 10) As String
    Private repl(11, 10) As String

    Private log_variables(10) As String
    Private log_operations(20) As String
    Private s_col(20, 2) As String '0-the type of operation, 1-first variable, 2-second one
    Private s_column(2) As String ' changes from one type of operation to another (not
    'in that way as 1 + 2 + 3...)

    Private alfabeta(20) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are only released on an explicit Dispose, and not when none were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path.
        MyBase.Dispose(disposing)
    End Sub
End Class
