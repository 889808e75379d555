/*
 * Direction values: forward 0, backward 1.
 */
namespace PERCENTLib {
    public enum enumDirection {
        DirectionForward = 0,
        DirectionBackward = 1
    }
}
