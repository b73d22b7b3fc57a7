<ServiceModel.ServiceContract()> _
Public Interface IService_5K

    ''' <summary>
    ''' Takes and returns nothing; not one-way, so callers still wait for completion.
    ''' </summary>
    <ServiceModel.OperationContract()> _
    Sub DoWork()

End Interface

''' <summary>
''' The program's side of the IService_5K contract. DoWork takes and returns nothing, so it does
''' nothing.
''' </summary>
Public Class Service_5K
    Implements IService_5K

    Public Sub DoWork() Implements IService_5K.DoWork
    End Sub

End Class
