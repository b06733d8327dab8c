using System.Drawing;
using Microsoft.VisualBasic;
using System.Diagnostics;

namespace CALDATOR
{
    /// <summary>
    /// Stores where the mouse and the form were when a drag started, so every later position is
    /// computed from those fixed starting values.
    /// </summary>
    public class clsDragInfo
    {
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private Point _InitialMouseCoords;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private Point _InitialLocation;

        /// <summary>
        /// Mouse coordinates at beginning of the Drag-Session
        /// </summary>
        public Point InitialMouseCoords
        {
            [DebuggerNonUserCode]
            get
            {
               return _InitialMouseCoords;
            }
            [DebuggerNonUserCode]
            set
            {
                _InitialMouseCoords = value;
            }
        }

        /// <summary>
        /// Location of the form at the beginning of the Drag-Session
        /// </summary>
        public Point InitialLocation
        {
            [DebuggerNonUserCode]
            get
            {
                return _InitialLocation;
            }
            [DebuggerNonUserCode]
            set
            {
                _InitialLocation = value;
            }
        }

        /// <summary>
        /// Container for Mouse-Cursor position and Location of a Form when a Drag-Session is initialized.
        /// </summary>
        /// <param name="MouseCoords">Mouse coordinates at beginning of the Drag-Session</param>
        /// <param name="Location">Location of the form at the beginning of the Drag-Session</param>
        public clsDragInfo(Point MouseCoords, Point Location)
        {
            //Save the startup values to Class Variables
            this.InitialMouseCoords = MouseCoords;
            this.InitialLocation = Location;
        }

        /// <summary>
        /// Function to calculate the new position of a Form when being dragged.
        /// </summary>
        /// <param name="MouseCoords">Current mouse coordinates</param>
        /// <returns>The new Location where to move the form to</returns>
        public Point NewLocation(Point MouseCoords)
        {
            //Calculate the new position of the Form using the start and current mouse coordinates.
            Point newPos = new Point(checked(this.InitialLocation.X + (MouseCoords.X - this.InitialMouseCoords.X)),
                checked(this.InitialLocation.Y + (MouseCoords.Y - this.InitialMouseCoords.Y)));
            return (newPos);
        }
    }
}
