// Stand-in for Infragistics.Win.Misc (commercial, not available here): group box, button and tile
// panel, written from this program's calls. UltraTilePanel really hosts its tiles' controls, laid out
// in an even grid; the appearance settings are plain properties.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win.Misc
{
    public class UltraGroupBox : GroupBox, ISupportInitialize
    {
        public Infragistics.Win.Appearance Appearance { get; set; }

        void ISupportInitialize.BeginInit()
        {
        }

        void ISupportInitialize.EndInit()
        {
        }
    }

    public class UltraButton : Button
    {
        /// <summary>
        /// ButtonStyle is only stored: the control draws as a plain WinForms Button, whereas the
        /// Infragistics UltraButton renders in the chosen style.
        /// </summary>
        public UIElementButtonStyle ButtonStyle { get; set; }
    }

    public class UltraTilePanel : Panel, ISupportInitialize
    {
        private const int Gap = 4;

        public UltraTilePanel()
        {
            Tiles = new TilesCollection(this);
        }

        public TilesCollection Tiles { get; }
        /// <summary>
        /// Stored but never read, since OnLayout picks its own near-square grid; the library's
        /// panel takes its tile rows and columns from this setting.
        /// </summary>
        public Size NormalModeDimensions { get; set; }

        /// <summary>Places the tiles' controls in rows and columns that share the panel evenly.</summary>
        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            int count = Tiles.Count;
            if (count == 0)
                return;
            int columns = (int)Math.Ceiling(Math.Sqrt(count));
            int rows = (count + columns - 1) / columns;
            Rectangle area = DisplayRectangle;
            int width = Math.Max(1, (area.Width - Gap * (columns + 1)) / columns);
            int height = Math.Max(1, (area.Height - Gap * (rows + 1)) / rows);
            for (int i = 0; i < count; i++)
            {
                Control control = Tiles[i].Control;
                if (control == null)
                    continue;
                int column = i % columns;
                int row = i / columns;
                control.Bounds = new Rectangle(area.X + Gap + column * (width + Gap), area.Y + Gap + row * (height + Gap), width, height);
            }
        }

        void ISupportInitialize.BeginInit()
        {
        }

        void ISupportInitialize.EndInit()
        {
        }
    }

    public class TilesCollection
    {
        private readonly UltraTilePanel owner;
        private readonly List<UltraTile> tiles = new List<UltraTile>();

        internal TilesCollection(UltraTilePanel owner)
        {
            this.owner = owner;
        }

        public int Count => tiles.Count;
        public UltraTile this[int index] => tiles[index];

        public void Add(UltraTile tile)
        {
            tiles.Add(tile);
            if (tile.Control != null)
            {
                tile.Control.Dock = DockStyle.None;
                owner.Controls.Add(tile.Control);
            }
            owner.PerformLayout();
        }

        public void Remove(UltraTile tile)
        {
            if (!tiles.Remove(tile))
                return;
            if (tile.Control != null)
                owner.Controls.Remove(tile.Control);
            owner.PerformLayout();
        }
    }

    public class UltraTile
    {
        public Control Control { get; set; }
        public TileSettings Settings { get; } = new TileSettings();
    }

    public class TileSettings
    {
        /// <summary>
        /// Both settings are only stored, so no tile shows a close or state-change button even when
        /// they are True, unlike the library's tiles.
        /// </summary>
        public DefaultableBoolean ShowCloseButton { get; set; }
        public DefaultableBoolean ShowStateChangeButton { get; set; }
    }
}
