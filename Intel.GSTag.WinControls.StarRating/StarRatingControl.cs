/*
 * Shows a row of Star picture boxes, each sized to the off image and laid side by side, and keeps
 * one rating value for the whole row. Every Star reports pointer enter, leave and click back to
 * the panel through its events. The panel then redraws all stars: it previews up to the hovered
 * star, shows the stored value again when the pointer leaves, and stores or clears the value on a
 * click. Setting StarCount or OnImages rebuilds the stars, pads the image array and resizes the
 * panel.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;


namespace Intel.GSTag.WinControls.StarRating {
	/// <summary>
	/// Represents an individual Star Rating Control that can be added to your appplication.
	/// </summary>
	public class StarRatingControl : Panel {

		#region Private Fields

		/// <summary>
		/// Whole-row size, not one star's size; SetBoundsCore forces the panel to these values.
		/// </summary>
		private int _width = 0;
		private int _height = 0;
		private System.Drawing.Bitmap _offImage = null;
		/// <summary>
		/// After EnsureEnoughImages this holds exactly _starCount entries, indexed by rating value
		/// minus one.
		/// </summary>
		private System.Drawing.Bitmap[] _onImages = null;
		private int _starCount = 5;

		/// <summary>
		/// Zero means no star is lit.
		/// </summary>
		private int _currentStarValue = 0;
		
		#endregion

		#region Public Read Only Properties

		/// <summary>
		/// Gets the width of the Star Rating Control.
		/// </summary>
		public int Width {
			get {
				return _width;
			}
		}

		/// <summary>
		/// Gets the height of the star rating control.
		/// </summary>
		public int Height {
			get {
				return _height;
			}
		}

		#endregion

		#region Public Writtable Properties

		/// <summary>
		/// Sets the bitmap iamges used for Star On. 
		/// This allows you to provide custom images when the star is turned ON
		/// in place of the default image.
		/// </summary>
		public System.Drawing.Bitmap[] OnImages {
			set {
				_onImages = value;
				// A null array makes the rebuild throw ArgumentNullException from
				// EnsureEnoughImages.
				SetUpControlForStarCount();
			}
		}

		/// <summary>
		/// Gets or sets the number of stars on the control.
		/// </summary>
		public int StarCount {
			get {
				return _starCount;
			}

			set {
				_starCount = value;
				SetUpControlForStarCount();
			}
		}

		/// <summary>
		/// Gets or sets the star rating value represented by this star rating control.
		/// </summary>
		public int CurrentStarValue {
			get {
				return _currentStarValue;
			}

			set {
				_currentStarValue = value;
				// Redraws at once, unlike a click, which only stores the value.
				DrawCurrentState(_currentStarValue);
			}
		}

		#endregion

		#region Constructor

		/// <summary>
		/// Construct the Star Rating Control.
		/// </summary>
		public StarRatingControl() {
			InitializeComponent();
			// Must run before the rebuild, because SetControlSize reads _offImage and
			// EnsureEnoughImages throws while _onImages is null.
			LoadDefaultImages();
			SetFlickerFreePainting();
			SetUpControlForStarCount();
		}

		#endregion
	
		#region Private Methods

		private void SetUpControlForStarCount() {
			EnsureEnoughImages();
			AddTheStars();
			DrawCurrentState(_currentStarValue);
			SetControlSize();
		}

		private void SetControlSize() {
			// set the size of the control based on the size of all of the star icons.
			base.Width = _width = this._offImage.Width * _starCount;
			base.Height = _height = this._offImage.Height;
		}

		private void AddTheStars() {
			Star star = null;

			// Remove and dispose any stars that were previously created.
			for (int i = this.Controls.Count - 1; i >= 0; --i)
				this.Controls[i].Dispose();
			this.Controls.Clear();

			for (int i = 0; i < _starCount; ++i) {
				// Star numbers start at 1 so they match rating values, with 0 left for "none".
				star = new Star(i + 1, this._offImage);
				// All stars share the off image's width, so star i starts at i times that width.
				star.Left = star.Width * i;
				star.MouseOnStar += new Star.StarMouseEventDlg(Star_MouseOnStar);
				star.MouseOffStar += new Star.StarMouseEventDlg(Star_MouseOffStar);
				star.StarClicked += new Star.StarMouseEventDlg(star_StarClicked);
				this.Controls.Add(star);
			}
		}

		private void EnsureEnoughImages() {
			// make sure there are enough images for On state
			if( _onImages == null ) throw new ArgumentNullException( "OnImages", "Can not be null." );
			
			//For This function number of On images loaded must be same as _startCount
			System.Drawing.Bitmap[] oldOnImages = _onImages;
			// Pads or trims to _starCount; with 2 images and 5 stars, slots 0 and 1 are copied and
			// slots 2 to 4 reuse image 0.
			_onImages = new System.Drawing.Bitmap[_starCount];

			for (int i = 0; i < _starCount; ++i) {
				if (i < oldOnImages.Length)
					_onImages[i] = oldOnImages[i];
				else
					_onImages[i] = oldOnImages[0];
			}
		}
		
		// Always size to _width and _height rather than to the specified
		// width and height, which is the size of a single star.
		protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified) {
			// Every resize request is replaced with the whole-row size.
			base.SetBoundsCore(x, y, _width, _height, specified);
		}

		private void SetFlickerFreePainting() {
			// do not flicker when invalidating
			this.SetStyle(ControlStyles.DoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint, true);
		}

		private void star_StarClicked(int starNumber) {
			// toggles the current star value, if the user clicks
			//  on the star with the same number that is currently selected
			_currentStarValue = (_currentStarValue == starNumber) ? 0 : starNumber;
		}
		
		private void Star_MouseOffStar(int starNumber) {
			DrawCurrentState(_currentStarValue);
		}

		private void Star_MouseOnStar(int starNumber) {
			DrawCurrentState(starNumber);
		}

		private void DrawCurrentState(int starNumber) {
			// Each child is cast to Star, so any other kind of child control would throw
			// InvalidCastException.
			foreach (Star star in this.Controls) {
				// All lit stars use the image for the chosen value; with value 3, stars 1 to 3
				// show _onImages[2] and the rest show the off image. With 0, every star is off. A
				// value above StarCount lights every star with the last image.
				if (star.StarNumber > starNumber)
					star.StarOff(_offImage);
				else
					star.StarOn(_onImages[Math.Min(starNumber, _onImages.Length) - 1]);
			}
		}
		
		// When the control is created, it will use the default on and off images that are
		// contained in the resource assemlby.
		private void LoadDefaultImages() {
			// Images that are already set are kept, and the off image is then left unloaded.
			if (_onImages != null) return;
			// Loads the images as manifest resources found next to this control's type.
			this._onImages = new System.Drawing.Bitmap[ ]{ new System.Drawing.Bitmap( this.GetType(), "b_star2.png" ) };
			_offImage = new System.Drawing.Bitmap( this.GetType(), "b_star.png" );
		}
		
		#endregion
		
		#region Standard Notating by CodeDom

		/// <summary> 
		/// Required designer variable.
		/// </summary>
		private System.ComponentModel.Container components = null;

		private void InitializeComponent() {
			this.components = new System.ComponentModel.Container();
		}

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing ) {
			if( disposing ) {
				if(components != null) {
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}
		
		#endregion

	}
	
	/// <summary>
	/// Supports the star rating control.
	/// </summary>
	public class Star : PictureBox {

		#region Private Variables

		private int _starNumber;
		/// <summary>
		/// Events carry only the star's 1-based number, and the panel works out the rest.
		/// </summary>
		public delegate void StarMouseEventDlg(int starNumber);
		public event StarMouseEventDlg MouseOnStar;
		public event StarMouseEventDlg MouseOffStar;
		public event StarMouseEventDlg StarClicked;
		#endregion
		
		#region Public Propeties

		public int StarNumber {
			get {
				return _starNumber;
			}
		}
		
		#endregion

		#region Internal / Public Methods

		internal Star(int starNumber, Bitmap offImage) {
			this._starNumber = starNumber;
			// The size comes from the off image, so on images of another size are drawn inside
			// these bounds.
			this.Size = new Size(offImage.Width, offImage.Height);
			InitializeComponent();
		}

		public void StarOn(Bitmap image) {
			this.Image = image;
		}

		public void StarOff(Bitmap image) {
			this.Image = image;
		}

		/// <summary>
		/// Only raises MouseOnStar; the panel decides what to draw.
		/// </summary>
		protected override void OnMouseEnter(EventArgs e) {
			if (MouseOnStar != null) MouseOnStar(this._starNumber);
		}

		protected override void OnMouseLeave(EventArgs e) {
			if (MouseOffStar != null) MouseOffStar(this._starNumber);
		}

		protected override void OnClick(EventArgs e) {
			if (StarClicked != null) StarClicked(this._starNumber);
		}

		#endregion

		#region Standard Notating by CodeDom

		/// <summary> 
		/// Required designer variable.
		/// </summary>
		private System.ComponentModel.Container components = null;

		private void InitializeComponent() {
			this.components = new System.ComponentModel.Container();
		}

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing ) {
			if( disposing ) {
				if(components != null) {
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}
		#endregion
	}
}
