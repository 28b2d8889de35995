''' <summary>
''' Does with the invoice report what the billing program does: creates it, fills its placeholders
''' from name=value arguments, prints it as the report holds it, and disposes it.
''' </summary>
Module Program

    Function Main(ByVal args As String()) As Integer
        Using report As New Rbill4Renletra()
            Dim controls As New Dictionary(Of String, XRControl)
            For Each band As XRControl In report.Bands
                Collect(band, controls)
            Next
            For Each arg As String In args
                Dim parts As String() = arg.Split(New Char() {"="c}, 2)
                If parts.Length < 2 OrElse Not controls.ContainsKey(parts(0)) Then
                    Console.Error.WriteLine("'{0}' is not name=value with the name of a control that the report holds.", arg)
                    Return 1
                End If
                controls(parts(0)).Text = parts(1)
            Next
            For Each band As XRControl In report.Bands
                Print(band, 0)
            Next
        End Using
        Return 0
    End Function

    Private Sub Collect(ByVal control As XRControl, ByVal controls As Dictionary(Of String, XRControl))
        controls(control.Name) = control
        For Each child As XRControl In control.Controls
            Collect(child, controls)
        Next
    End Sub

    Private Sub Print(ByVal control As XRControl, ByVal depth As Integer)
        Console.WriteLine("{0}{1}: {2}", New String(" "c, 2 * depth), control.Name, control.Text)
        For Each child As XRControl In control.Controls
            Print(child, depth + 1)
        Next
    End Sub

End Module
