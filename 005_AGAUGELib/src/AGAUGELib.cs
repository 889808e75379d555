/*
 * Declares five enumerations of gauge options for direction, frame, mouse mode, needle and tic
 * shapes, each member with an explicit integer value counting up from zero.
 */
namespace AGAUGELib
{
    public enum enumDirectionStyle
    {
    /// <summary>
    /// Explicit values keep each member's integer fixed even if members are reordered.
    /// </summary>
    DirectionForward = 0,
    DirectionBackward = 1,
}
    public enum enumFrameStyle
    {
    NoFrame = 0,
    FrameRectangle = 1,
    FrameCircle = 2,
    UserDefinedFrame = 3,
}
    public enum enumMouseMode
    {
    NoMouseControle = 0,
    MouseControlRelative = 1,
    MouseControlSnapTo = 2,
}
    public enum enumNeedleStyle
    {
    NeedlePointer = 0,
    NeedleTriangle = 1,
    NeedleArrow = 2,
    UserDefinedNeedle = 3,
}
    public enum enumTicStyle
    {
    TicRectangle = 0,
    TicEllipse = 1,
    TicTriangle = 2,
    TicDiamond = 3,
}
}
