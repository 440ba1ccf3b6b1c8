''' <summary>
''' Registers both ship header buffers at level 0 and asks for their cursors. It then fills five
''' fields of the first record, copies them one by one into the second record, and prints both
''' cursor handles and the copied values.
''' </summary>
Module Program
    Sub Main()
        Init_SOShipHeader(0, True)
        Init_xSOShipHeader(0, True)

        bSOShipHeader.ShipperID = "SH000123"
        bSOShipHeader.CustID = "C1001"
        bSOShipHeader.TotInvc = 1234.5
        bSOShipHeader.Cancelled = 1
        bSOShipHeader.ShipDateAct = 20261215

        ' Each field is copied on its own line because no copy routine between the two record
        ' types is called.
        bxSOShipHeader.ShipperID = bSOShipHeader.ShipperID
        bxSOShipHeader.CustID = bSOShipHeader.CustID
        bxSOShipHeader.TotInvc = bSOShipHeader.TotInvc
        bxSOShipHeader.Cancelled = bSOShipHeader.Cancelled
        bxSOShipHeader.ShipDateAct = bSOShipHeader.ShipDateAct

        Console.WriteLine($"CSR_SOShipHeader: {CSR_SOShipHeader}, CSR_xSOShipHeader: {CSR_xSOShipHeader}")
        Console.WriteLine($"ShipperID: {bxSOShipHeader.ShipperID}, CustID: {bxSOShipHeader.CustID}, TotInvc: {bxSOShipHeader.TotInvc}, Cancelled: {bxSOShipHeader.Cancelled}, ShipDateAct: {bxSOShipHeader.ShipDateAct}")
    End Sub
End Module
