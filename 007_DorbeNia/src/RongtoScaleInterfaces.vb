Imports System.Threading

''' <summary>
''' The Rongto scale SDK calls that RongtoScaleTransferService makes, in the order it makes them:
''' load the configuration, connect, clear, download PLU batches, disconnect.
''' </summary>
Friend Interface IRongtoScaleGateway
    Sub LoadConfiguration()
    Sub ConfigureCancellation(isCancellationRequested As Func(Of Boolean))
    Function Connect(ipAddress As String) As Integer
    Sub ClearPluData(connectionId As Integer)
    Sub DownloadPlu(connectionId As Integer, pluJson As String, batchIndex As Integer)
    Sub Disconnect(connectionId As Integer)
End Interface

''' <summary>
''' Checks that a scale answers on the network before the transfer starts.
''' </summary>
Friend Interface IRongtoScaleAvailabilityProbe
    Sub EnsureReachable(ipAddress As String, cancellationToken As CancellationToken)
End Interface
