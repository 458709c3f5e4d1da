using System;

namespace Prinelix.LinearGauge
{
    /// <summary>
    /// Origin of a background shading; TopLeft comes first, as the default of the control's own
    /// shading.
    /// </summary>
    public enum BackShadingOrigins
    {
        TopLeft,
        TopRight,
        BottomLeft,
        BottomRight,
        Center,
        Top,
        Right,
        Bottom,
        Left
    }

    public enum Types
    {
        Bar,
        Needle
    }

    public enum ValueOutOfRangeBehaviors
    {
        SetToNearestValidValue,
        ThrowException
    }

    public enum IndexAlignments
    {
        Near,
        Center,
        Far
    }

    public enum NeedleAlignments
    {
        Near,
        Center,
        Far
    }

    public enum NeedleShapes
    {
        Plain,
        Pointed
    }

    public enum TextAlignments
    {
        Left,
        Center,
        Right
    }

    public enum ZOrders
    {
        Under = 0,
        Over
    }
}
