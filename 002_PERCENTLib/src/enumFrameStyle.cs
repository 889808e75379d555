/*
 * Frame style values 0 to 3; 3 is user-defined.
 */
namespace PERCENTLib {
    public enum enumFrameStyle {
        NoFrame = 0,
        FrameRectangle = 1,
        FrameCircle = 2,
        UserDefinedFrame = 3
    }
}
