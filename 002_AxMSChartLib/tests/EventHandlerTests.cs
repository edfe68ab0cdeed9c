/*
 * Checks that calling a point-selected handler directly passes its sender and event object through
 * unchanged to the bound lambda.
 */
using AxMSChartLib;
using Xunit;

public class EventHandlerTests
{
    [Fact]
    public void BoundHandler_ReceivesTheSenderAndItsEventObject()
    {
        object received = null;
        _DMSChartEvents_PointSelectedEvent receivedEvent = null;
        _DMSChartEvents_PointSelectedEventHandler handler = (sender, e) => { received = sender; receivedEvent = e; };
        var chart = new object();
        var pointSelected = new _DMSChartEvents_PointSelectedEvent();

        handler(chart, pointSelected);

        // Assert.Same compares references, so a copy of either object would fail.
        Assert.Same(chart, received);
        Assert.Same(pointSelected, receivedEvent);
    }
}
