/*
 * Declares eighteen delegate types that fix the signature of handlers for chart events. Each takes
 * the raising object as sender and a matching argument class from this namespace, named like the
 * delegate without the Handler suffix. They are grouped by chart element: three for the mouse, and
 * three each for plot, point, point label, series and title.
 */
namespace AxMSChartLib
{
    
    
    /// <summary>
    /// Down, Move and Up each get their own delegate and argument type, so a handler written for
    /// one mouse event does not match another's signature.
    /// </summary>
    public delegate void _DMSChartEvents_MouseDownEventHandler(object sender, AxMSChartLib._DMSChartEvents_MouseDownEvent e);
    
    public delegate void _DMSChartEvents_MouseMoveEventHandler(object sender, AxMSChartLib._DMSChartEvents_MouseMoveEvent e);
    
    public delegate void _DMSChartEvents_MouseUpEventHandler(object sender, AxMSChartLib._DMSChartEvents_MouseUpEvent e);
    
    /// <summary>
    /// From here on, each element kind has an Activated, a Selected and an Updated delegate that
    /// differ only in their argument type.
    /// </summary>
    public delegate void _DMSChartEvents_PlotActivatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_PlotActivatedEvent e);
    
    public delegate void _DMSChartEvents_PlotSelectedEventHandler(object sender, AxMSChartLib._DMSChartEvents_PlotSelectedEvent e);
    
    public delegate void _DMSChartEvents_PlotUpdatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_PlotUpdatedEvent e);
    
    public delegate void _DMSChartEvents_PointActivatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_PointActivatedEvent e);
    
    /// <summary>
    /// Point label delegates are distinct from the point delegates and use their own argument
    /// types.
    /// </summary>
    public delegate void _DMSChartEvents_PointLabelActivatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_PointLabelActivatedEvent e);
    
    public delegate void _DMSChartEvents_PointLabelSelectedEventHandler(object sender, AxMSChartLib._DMSChartEvents_PointLabelSelectedEvent e);
    
    public delegate void _DMSChartEvents_PointLabelUpdatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_PointLabelUpdatedEvent e);
    
    public delegate void _DMSChartEvents_PointSelectedEventHandler(object sender, AxMSChartLib._DMSChartEvents_PointSelectedEvent e);
    
    public delegate void _DMSChartEvents_PointUpdatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_PointUpdatedEvent e);
    
    public delegate void _DMSChartEvents_SeriesActivatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_SeriesActivatedEvent e);
    
    public delegate void _DMSChartEvents_SeriesSelectedEventHandler(object sender, AxMSChartLib._DMSChartEvents_SeriesSelectedEvent e);
    
    public delegate void _DMSChartEvents_SeriesUpdatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_SeriesUpdatedEvent e);
    
    /// <summary>
    /// Title delegates end the set, and a new event needs both a delegate here and an argument
    /// class of the matching name.
    /// </summary>
    public delegate void _DMSChartEvents_TitleActivatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_TitleActivatedEvent e);
    
    public delegate void _DMSChartEvents_TitleSelectedEventHandler(object sender, AxMSChartLib._DMSChartEvents_TitleSelectedEvent e);
    
    public delegate void _DMSChartEvents_TitleUpdatedEventHandler(object sender, AxMSChartLib._DMSChartEvents_TitleUpdatedEvent e);
}
