''' <summary>
''' Callback signature reporting the current step number with a message.
''' </summary>
Public Delegate Sub OperationCurrentStepCallBack(ByVal CurrentStep As Integer, ByVal StepMsg As String)
