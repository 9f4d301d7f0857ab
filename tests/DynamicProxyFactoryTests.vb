''' <summary>
''' Exercises DynamicProxyFactory in two steps. GetOrCreateDelegateType must return the identical
''' Type for the same return and parameter types even under a different name. CreateInvokerType
''' takes a DynamicMethod whose leading Object parameter is a target and whose IL adds the other
''' two. It yields an object whose method, named after the DynamicMethod, binds a target and returns
''' a delegate of the requested type; 2 and 3 give 5.
''' </summary>
Public Class DynamicProxyFactoryTests

    <Fact>
    Public Sub SameSignatureGivesSameDelegateType()
        Dim factory As New App.DynamicProxyFactory()
        Dim first = factory.GetOrCreateDelegateType("AddOne", GetType(Integer), {GetType(Integer), GetType(Integer)})
        Assert.True(GetType(MulticastDelegate).IsAssignableFrom(first))
        Assert.Equal(GetType(Integer), first.GetMethod("Invoke").ReturnType)
        Assert.Same(first, factory.GetOrCreateDelegateType("AddTwo", GetType(Integer), {GetType(Integer), GetType(Integer)}))
    End Sub

    <Fact>
    Public Sub InvokerBindsTheDynamicMethodToATarget()
        Dim factory As New App.DynamicProxyFactory()
        Dim delegateType = factory.GetOrCreateDelegateType("Add", GetType(Integer), {GetType(Integer), GetType(Integer)})
        Dim method As New DynamicMethod("AddNumbers", GetType(Integer), {GetType(Object), GetType(Integer), GetType(Integer)}, GetType(DynamicProxyFactoryTests).Module)
        Dim il = method.GetILGenerator()
        il.Emit(OpCodes.Ldarg_1)
        il.Emit(OpCodes.Ldarg_2)
        il.Emit(OpCodes.Add)
        il.Emit(OpCodes.Ret)
        Dim invoker = factory.CreateInvokerType(method, delegateType)
        Dim bound = DirectCast(invoker.GetType().GetMethod("AddNumbers").Invoke(invoker, {New Object()}), [Delegate])
        Assert.IsType(delegateType, bound)
        Assert.Equal(5, bound.DynamicInvoke(2, 3))
    End Sub

End Class
