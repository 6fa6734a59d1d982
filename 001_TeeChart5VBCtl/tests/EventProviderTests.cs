/*
 * Tests the event provider named by the event interface's ComEventInterface attribute, creating it
 * through reflection around either a plain object or a stub connection point container whose two
 * methods both throw.
 */
using System;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using TeeChart5VBCtl;
using Xunit;

public class EventProviderTests
{
    // The runtime creates the provider that the event interface names in its ComEventInterface.
    static IDisposable CreateProvider(object source)
    {
        Type providerType = typeof(__TeeChartFrm_Event).GetCustomAttribute<ComEventInterfaceAttribute>().EventProvider;
        try
        {
            return (IDisposable)Activator.CreateInstance(providerType, source);
        }
        catch (TargetInvocationException e)
        {
            // Activator wraps constructor failures, so rethrowing the inner exception lets
            // Assert.Throws match the provider's own exception type.
            throw e.InnerException;
        }
    }

    [Fact]
    public void RefusesAnObjectThatIsNoConnectionPointContainer()
    {
        Assert.Throws<InvalidCastException>(() => CreateProvider(new object()));
    }

    [Fact]
    public void DisposesCleanlyWhenNoSinkWasAdded()
    {
        // Both stub methods throw NotSupportedException, so this passes only if neither
        // construction nor Dispose asks the container for a connection point.
        CreateProvider(new ConnectionPointContainer()).Dispose();
    }

    class ConnectionPointContainer : IConnectionPointContainer
    {
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotSupportedException(); }
        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP) { throw new NotSupportedException(); }
    }
}
