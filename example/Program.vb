''' <summary>
''' Exercises three shared parts of the program in order: the SharedStateStore fields, read before
''' and after assignment; the My.Settings default instance, which is saved; and three embedded
''' images, whose sizes are printed.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("CachedValue before assignment: " & If(SharedStateStore.CachedValue Is Nothing, "Nothing", "set"))
        SharedStateStore.CachedValue = "hello"
        SharedStateStore.SharedHandle = New Object
        Console.WriteLine("CachedValue: " & SharedStateStore.CachedValue & ", SharedHandle: " & SharedStateStore.SharedHandle.GetType().Name)

        Dim settings = My.Settings
        ' This is a reference comparison, so it prints True only when both expressions yield the
        ' same instance.
        Console.WriteLine("My.Settings is MySettings.Default: " & (settings Is My.MySettings.Default))
        settings.Save()

        Console.WriteLine("back7: " & My.Resources.back7.Size.ToString())
        Console.WriteLine("zhuce: " & My.Resources.zhuce.Size.ToString())
        Console.WriteLine("Arzo_Icons_Icon_96: " & My.Resources.Arzo_Icons_Icon_96.Size.ToString())
    End Sub
End Module
