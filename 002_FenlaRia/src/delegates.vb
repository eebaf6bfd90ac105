''' <summary>
''' Event handler signature that takes the sending object and a StartUpEventArgs instance.
''' </summary>
Public Delegate Sub StartUpEventArgsHandler(ByVal sender As Object, ByVal event_args As StartUpEventArgs)
