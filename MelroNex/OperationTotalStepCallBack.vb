''' <summary>
''' Callback signature announcing a step range, start to end, with a message.
''' </summary>
Public Delegate Sub OperationTotalStepCallBack(ByVal StartStep As Integer, ByVal EndStep As Integer, ByVal MainMsg As String)
