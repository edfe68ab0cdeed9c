/*
 * Declares one empty class per chart event. None has fields or methods, so an instance tells a
 * handler which event fired only by its type.
 */
namespace AxMSChartLib
{
    
    
    /// <summary>
    /// The event objects that the chart's event handlers receive, one class for each event.
    /// </summary>
    public class _DMSChartEvents_MouseDownEvent
    {
    }
    
    /// <summary>
    /// Mouse down, move and up carry no pointer position here.
    /// </summary>
    public class _DMSChartEvents_MouseMoveEvent
    {
    }
    
    public class _DMSChartEvents_MouseUpEvent
    {
    }
    
    /// <summary>
    /// From here on, each chart part (plot, point, point label, series, title) gets an Activated,
    /// Selected and Updated class, in that order.
    /// </summary>
    public class _DMSChartEvents_PlotActivatedEvent
    {
    }
    
    public class _DMSChartEvents_PlotSelectedEvent
    {
    }
    
    public class _DMSChartEvents_PlotUpdatedEvent
    {
    }
    
    public class _DMSChartEvents_PointActivatedEvent
    {
    }
    
    public class _DMSChartEvents_PointLabelActivatedEvent
    {
    }
    
    public class _DMSChartEvents_PointLabelSelectedEvent
    {
    }
    
    public class _DMSChartEvents_PointLabelUpdatedEvent
    {
    }
    
    public class _DMSChartEvents_PointSelectedEvent
    {
    }
    
    public class _DMSChartEvents_PointUpdatedEvent
    {
    }
    
    public class _DMSChartEvents_SeriesActivatedEvent
    {
    }
    
    public class _DMSChartEvents_SeriesSelectedEvent
    {
    }
    
    public class _DMSChartEvents_SeriesUpdatedEvent
    {
    }
    
    public class _DMSChartEvents_TitleActivatedEvent
    {
    }
    
    public class _DMSChartEvents_TitleSelectedEvent
    {
    }
    
    public class _DMSChartEvents_TitleUpdatedEvent
    {
    }
}
