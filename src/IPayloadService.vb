' Declares a WCF service contract with one operation that takes and returns raw bytes.
Imports System.ServiceModel

<ServiceContract()> Public Interface IPayloadService

    <OperationContract()> Function ProcessPayload(ByVal payload As Byte()) As Byte()

End Interface
