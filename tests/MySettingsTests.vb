''' <summary>
''' Checks that MySettings.Value leaves its lock free when the instance appears while the caller is
''' waiting for that lock. The test holds the lock and starts a reader while the field is empty. It
''' then sets the instance and releases the lock, after which the lock must be free to take.
''' </summary>
Public Class MySettingsTests

    <Fact>
    Public Sub ValueReleasesTheLockWhenAnotherThreadCreatedTheInstanceFirst()
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static
        Dim valueField = GetType(MySettings).GetField("m_Value", flags)
        Dim syncObject = GetType(MySettings).GetField("m_SyncObject", flags).GetValue(Nothing)
        valueField.SetValue(Nothing, Nothing)
        Dim reader As New Threading.Thread(Sub() Assert.NotNull(MySettings.Value))
        Threading.Monitor.Enter(syncObject)
        reader.Start()
        Threading.Thread.Sleep(300)
        valueField.SetValue(Nothing, New MySettings)
        Threading.Monitor.Exit(syncObject)
        Assert.True(reader.Join(5000))
        Dim released = Threading.Monitor.TryEnter(syncObject, 1000)
        If released Then Threading.Monitor.Exit(syncObject)
        Assert.True(released)
    End Sub

End Class
