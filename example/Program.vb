' Does the host program's part: opens one TariffDll screen, chosen on the command line.
Module Program

    Sub Main(args As String())
        Select Case If(args.Length > 0, args(0), "")
            Case "group"
                Application.Run(New TariffDll.frmTariffGroup())
            Case "add"
                Application.Run(New TariffDll.frmTariffAdd())
            Case "edit"
                Dim frm As New TariffDll.frmEditTariff_New()
                frm.xScheme = args(1)
                frm.xStartDate = args(2)
                frm.Tag = args(3)
                Console.WriteLine(frm.ShowDialog())
            Case Else
                Console.WriteLine("TariffExample group | add | edit SCHEME STARTDATE TARIFFCODE")
        End Select
    End Sub

End Module
