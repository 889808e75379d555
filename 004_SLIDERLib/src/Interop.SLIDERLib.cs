namespace SLIDERLib {
    using System;
    
    /// <summary>
    /// Constants used to identify the style for the slider&apos;s slideable
    ///             component.
    ///             
    /// Note that the values in this enumeration are
    ///             the same as those for the enumTicStyle Enumerated Type. This
    ///             is so that a slider that has no tic marks can set the
    ///             SliderStyle property to one of the Shape_XXXX values and have
    ///             the correct style of slideable component appear.
    /// </summary>
    public enum enumShapeStyle : int {
        
        /// <summary>
        /// A rectangle.
        /// </summary>
        ShapeRectangle = 0,
        
        /// <summary>
        /// An ellipse.
        /// </summary>
        ShapeEllipse = 1,
        
        /// <summary>
        /// A style suitable for a slider that gives the appearance of a
        ///                 tracking level in a thermometer.
        /// </summary>
        ShapeThermometer = 2,
        
        /// <summary>
        /// A style suitable for a slider that gives the appearance of a
        ///                 tracking level in a tank.
        /// </summary>
        Shape_Tank = 3,
        
        /// <summary>
        /// A style specified by an ActiveX control/object.
        /// </summary>
        UserDefined_Shape = 4,
    }
    
    /// <summary>
    /// Constants used to identify the Tic Style for a slider.
    ///             
    ///             NOTE: The values in this enumeration are no longer
    ///             used to set the Tic Style because different styles could be set
    ///             if tic marks are located at the same place. Instead,
    ///             the enumShapeStyle enumerated type is used. 
    /// </summary>
    public enum enumTicStyle : int {
        
        /// <summary>
        /// A small rectangle.
        /// </summary>
        TicRectangle = 0,
        
        /// <summary>
        /// A small ellipse.
        /// </summary>
        TicEllipse = 1,
        
        /// <summary>
        /// Points up.
        /// </summary>
        TicTriangle = 2,
        
        /// <summary>
        /// A small square rotated 45 degrees,
        /// </summary>
        TicDiamond = 3,
        
        /// <summary>
        /// A style specified by an ActiveX control/object.
        /// </summary>
        UserDefinedTic = 4,
    }
}
