' Writes the last booking as one semicolon-separated record to a file and checks whether that file
' exists. SaveLastBookingFile opens the file with append set to False, so each call replaces its
' contents with the latest booking. It can write a header line first, then one data line: booking
' type, user and time, article columns read from the row through ParseValueDRV, and three caller
' inputs.
Imports System
Imports System.IO
Namespace weldetra
Public Class Class_LastBooking

    Public Sub SaveLastBookingFile(ByVal myFile As String, ByVal myTyp As String, ByVal myUser As String, ByVal myDate As DateTime, ByVal myAdv As DataRowView, ByVal MgInput As String, ByVal Input1 As String, ByVal Input2 As String)
        Dim TZ As Char = ";"c

        ' Create an instance of StreamWriter to write text to a file.
        Using sw As StreamWriter = New StreamWriter(myFile, False)

            'Headerline: optional Parameter
            If Form1._LastBooking_Headerline Then
                ' These 28 header names match the 28 fields of the data line in order, so a column
                ' added to one must be added to the other at the same position.
                sw.WriteLine("Type;User;DateTime;ArtNr;ArtText;MaterialGroup;StockQty;MinStockQty;PR1;SumPR1;PR2;SumPR2;StorageLocation;TextF1;TextF2;TextF3;TextF4;TextF5;TextF6;DT1;DT2;DT3;NUM1;NUM2;Num3;Value;InputF1;InputF2")
            End If

            'Vorgangs-Typ
            sw.Write(myTyp & TZ & myUser & TZ & myDate.ToString() & TZ)

            'write Adv Record
            sw.Write(ParseValueDRV(myAdv, "ArtNr") & TZ & ParseValueDRV(myAdv, "ArtText") & TZ)
            sw.Write(ParseValueDRV(myAdv, "MaterialGroup") & TZ)


            sw.Write(ParseValueDRV(myAdv, "StockQty") & TZ & ParseValueDRV(myAdv, "MinStockQty") & TZ)
            sw.Write(ParseValueDRV(myAdv, "PR1") & TZ & ParseValueDRV(myAdv, "SumPR1") & TZ)
            sw.Write(ParseValueDRV(myAdv, "PR2") & TZ & ParseValueDRV(myAdv, "SumPR2") & TZ)
            sw.Write(ParseValueDRV(myAdv, "StorageLocation") & TZ)

            sw.Write(ParseValueDRV(myAdv, "TextF1") & TZ & ParseValueDRV(myAdv, "TextF2") & TZ)
            sw.Write(ParseValueDRV(myAdv, "TextF3") & TZ & ParseValueDRV(myAdv, "TextF4") & TZ)
            sw.Write(ParseValueDRV(myAdv, "TextF5") & TZ & ParseValueDRV(myAdv, "TextF6") & TZ)

            sw.Write(ParseValueDRV(myAdv, "DT1") & TZ & ParseValueDRV(myAdv, "DT2") & TZ & ParseValueDRV(myAdv, "DT3") & TZ)
            sw.Write(ParseValueDRV(myAdv, "NUM1") & TZ & ParseValueDRV(myAdv, "NUM2") & TZ & ParseValueDRV(myAdv, "NUM3") & TZ)

            ' WriteLine ends the record. MgInput, Input1 and Input2 fill the Value, InputF1 and
            ' InputF2 columns.
            sw.WriteLine(MgInput & TZ & Input1 & TZ & Input2)

            ' Close the stream:
            sw.Close()

        End Using
    End Sub

    Public Function CheckLastBookingFile(ByVal myfile As String) As Boolean

        Return File.Exists(myfile)

    End Function

End Class
End Namespace
