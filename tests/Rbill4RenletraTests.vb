Public Class Rbill4RenletraTests

    ''' <summary>The control itself and every control below it, depth-first.</summary>
    Private Shared Iterator Function Walk(ByVal control As XRControl) As IEnumerable(Of XRControl)
        Yield control
        For Each child As XRControl In control.Controls
            For Each descendant As XRControl In Walk(child)
                Yield descendant
            Next
        Next
    End Function

    Private Shared Function Named(ByVal band As XRControl, ByVal name As String) As XRControl
        Return Walk(band).Single(Function(c) c.Name = name)
    End Function

    Private Shared Function Names(ByVal controls As IEnumerable(Of XRControl)) As String()
        Return controls.Select(Function(c) c.Name).ToArray()
    End Function

    <Fact>
    Public Sub NewReportHoldsThePlaceholdersInTheirBands()
        Using report As New Rbill4Renletra()
            Dim header As XRControl = report.Bands.OfType(Of PageHeaderBand)().Single()
            Dim detail As XRControl = report.Bands.OfType(Of DetailBand)().Single()
            Dim footer As XRControl = report.Bands.OfType(Of ReportFooterBand)().Single()
            Assert.Equal(3, report.Bands.Count)

            Named(header, "lblBillNo")
            Dim headOffice As String() = Names(Walk(Named(header, "XrTable3")))
            Assert.Equal(New String() {"cellHoAddress1", "cellHoAddress2", "cellHoTelFax", "cellHoEmail", "cellHoWebsite"},
                         headOffice.Where(Function(n) n.StartsWith("cellHo")).ToArray())

            Dim store As XRControl = Named(header, "tblStore")
            Assert.Equal(6, store.Controls.Count)
            For Each row As XRControl In store.Controls
                Assert.Equal(5, row.Controls.OfType(Of XRTableCell)().Count())
            Next
            Assert.Equal(New String() {"cellStr1Name", "cellStr2Name", "cellStr3Name", "cellStr4Name", "cellStr5Name"},
                         Names(store.Controls(0).Controls))

            Assert.Equal(New String() {"cellQty", "cellDescription", "cellPrice", "cellTAmtRs", "cellTamtPs"},
                         Names(Named(detail, "XrTableRow12").Controls))

            Named(footer, "cellTotAmtRs")
            Named(footer, "cellTotAmtPs")
        End Using
    End Sub

    <Fact>
    Public Sub FooterNotesComeFromTheReportResources()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Rbill4Renletra))
        Using report As New Rbill4Renletra()
            Dim footer As XRControl = report.Bands.OfType(Of ReportFooterBand)().Single()
            For Each name As String In New String() {"XrLabel10", "XrLabel11"}
                Dim text As String = resources.GetString(name & ".Text")
                Assert.False(String.IsNullOrEmpty(text))
                Assert.Equal(text, Named(footer, name).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExampleFillsAndPrintsTheNamedControlsAndRefusesAnArgumentWithoutValue()
        Dim example As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FennorenBillTransaction.Example.exe")
        Dim output As New IO.StringWriter(), errors As New IO.StringWriter()
        Dim oldOutput As IO.TextWriter = Console.Out, oldErrors As IO.TextWriter = Console.Error
        Console.SetOut(output)
        Console.SetError(errors)
        Try
            Assert.Equal(0, AppDomain.CurrentDomain.ExecuteAssembly(example, New String() {"lblBillNo=1042", "cellQty=2"}))
            Assert.Contains("lblBillNo: 1042" & Environment.NewLine, output.ToString())
            Assert.Contains("cellQty: 2" & Environment.NewLine, output.ToString())
            Assert.Equal(1, AppDomain.CurrentDomain.ExecuteAssembly(example, New String() {"lblBillNo"}))
            Assert.StartsWith("'lblBillNo' is not name=value", errors.ToString())
        Finally
            Console.SetOut(oldOutput)
            Console.SetError(oldErrors)
        End Try
    End Sub

    <Fact>
    Public Sub DisposeRunsTheBaseReportDispose()
        Dim report As New Rbill4Renletra()
        Dim disposed As Boolean = False
        AddHandler report.Disposed, Sub(sender, e) disposed = True
        report.Dispose()
        Assert.True(disposed)
    End Sub

End Class
