''' <summary>
''' Verifies that values assigned to SharedStateStore on the test thread are read by a second
''' thread, with the handle compared by identity.
''' </summary>
Public Class SharedStateStoreTests
    <Fact>
    Public Sub WhatOnePartAssignsEveryOtherPartReads()
        ' These checks pass only if nothing earlier in the run assigned either field.
        Assert.Null(SharedStateStore.CachedValue)
        Assert.Null(SharedStateStore.SharedHandle)

        Dim handle As New Object
        SharedStateStore.CachedValue = 42
        SharedStateStore.SharedHandle = handle

        Dim seenValue As Object = Nothing
        Dim seenHandle As Object = Nothing
        Dim reader As New Threading.Thread(Sub()
                                               seenValue = SharedStateStore.CachedValue
                                               seenHandle = SharedStateStore.SharedHandle
                                           End Sub)
        reader.Start()
        ' Join waits for the reader, so both seen variables are set before the assertions.
        reader.Join()

        Assert.Equal(42, seenValue)
        Assert.Same(handle, seenHandle)
    End Sub
End Class
