/*
 * Shape style values 0 to 3; 3 is user-defined.
 */
namespace PERCENTLib {
    public enum enumShapeStyle {
        ShapeRectangle = 0,
        ShapeEllipse = 1,
        ShapeTank = 2,
        User_Defined_Shape = 3
    }
}
