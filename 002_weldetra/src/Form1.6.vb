Imports System.Data.SqlClient
Imports DevComponents.DotNetBar.Keyboard
Imports System.Drawing.Printing
Imports DevComponents.DotNetBar.Controls


Namespace weldetra
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class


''' <summary>
''' Holds one article's values as public fields. Windows Forms data binding reads properties only,
''' so these fields cannot be bound to controls directly.
''' </summary>
Public Class ArtikelDaten
    Public Neueingabe As Boolean
    Public ANr As String
    Public AWg As String
    Public AText As String
    ''' <summary>
    ''' Stock is held as text, so parse it before any arithmetic. A field never assigned stays
    ''' Nothing.
    ''' </summary>
    Public ABestand As String
    Public ALagerort As String
    Public ANotiz As String
    ''' <summary>
    ''' Stays Nothing until assigned, so check it before looping over it.
    ''' </summary>
    Public WgList() As String
    ''' <summary>
    ''' Decimal keeps prices free of binary rounding and defaults to 0 when unset.
    ''' </summary>
    Public Preis1 As Decimal
End Class

End Namespace
