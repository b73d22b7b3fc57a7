<ServiceModel.ServiceContract()> _
Public Interface IService_5K

    ''' <summary>
    ''' Takes and returns nothing; not one-way, so callers still wait for completion.
    ''' </summary>
    <ServiceModel.OperationContract()> _
    Sub DoWork()

End Interface
