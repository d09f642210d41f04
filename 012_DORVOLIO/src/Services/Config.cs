/*
 * Holds printer, label-layout and cash-machine settings in one shared object that loads from a
 * JSON file, saves back to it and notifies bound views of changes. Create returns a single static
 * instance: it reads config.json on first use, or writes a default file when none exists. Each
 * property backed by a private field uses the same setter. The setter returns early when the value
 * is unchanged. Otherwise it stores the value and calls the three-argument OnPropertyChanged,
 * which rewrites the whole file from the shared instance and then raises PropertyChanged. Defaults
 * come from the field initializers in the second part of the class.
 */
using Newtonsoft.Json;
using System.ComponentModel;
using System;
using System.IO;

namespace DORVOLIO.Services
{
    public partial class Config : INotifyPropertyChanged
    {
		/// <summary>
		/// String properties compare with ordinal equality. A change of letter case alone counts as
		/// a change and is saved. Assigning null over null, or the same text again, returns before
		/// any write or event.
		/// </summary>
		public string PrinterName
		{
			get => this.PrinterName1;
			set
			{
				if (string.Equals(this.PrinterName1, value, StringComparison.Ordinal)) return;
				// Old and new values are read back through the getter so the persistence overload
				// receives them as objects. For a string, before is null when the field was never
				// set, and the overload treats that as a change.
				var before = this.PrinterName;
				this.PrinterName1 = value;
				var after = this.PrinterName;
				OnPropertyChanged(nameof(this.PrinterName), before, after);
			}
		}

		/// <summary>
		/// Bool and int properties compare with ==, so assigning the current value is a no-op: no
		/// file write and no PropertyChanged event.
		/// </summary>
		public bool UseJovenResBeta
		{
			get => this.UseJovenResBeta1;
			set
			{
				if (this.UseJovenResBeta1 == value) return;
				var before = this.UseJovenResBeta;
				this.UseJovenResBeta1 = value;
				var after = this.UseJovenResBeta;
				OnPropertyChanged(nameof(this.UseJovenResBeta), before, after);
			}
		}

		public bool UseJovenResAlpha
		{
			get => this.UseJovenResAlpha1;
			set
			{
				if (this.UseJovenResAlpha1 == value) return;
				var before = this.UseJovenResAlpha;
				this.UseJovenResAlpha1 = value;
				var after = this.UseJovenResAlpha;
				OnPropertyChanged(nameof(this.UseJovenResAlpha), before, after);
			}
		}

		public bool Preview
		{
			get => this.Preview1;
			set
			{
				if (this.Preview1 == value) return;
				var before = this.Preview;
				this.Preview1 = value;
				var after = this.Preview;
				OnPropertyChanged(nameof(this.Preview), before, after);
			}
		}

		public bool LocalService
		{
			get => this.LocalService1;
			set
			{
				if (this.LocalService1 == value) return;
				var before = this.LocalService;
				this.LocalService1 = value;
				var after = this.LocalService;
				OnPropertyChanged(nameof(this.LocalService), before, after);
			}
		}

		public string TscPrinterName
		{
			get => this.TscPrinterName1;
			set
			{
				if (string.Equals(this.TscPrinterName1, value, StringComparison.Ordinal)) return;
				var before = this.TscPrinterName;
				this.TscPrinterName1 = value;
				var after = this.TscPrinterName;
				OnPropertyChanged(nameof(this.TscPrinterName), before, after);
			}
		}


		public bool ActiveTscLabel
		{
			get => this.ActiveTscLabel1;
			set
			{
				if (this.ActiveTscLabel1 == value) return;
				var before = this.ActiveTscLabel;
				this.ActiveTscLabel1 = value;
				var after = this.ActiveTscLabel;
				OnPropertyChanged(nameof(this.ActiveTscLabel), before, after);
			}
		}
		public bool tscUseFixedCodeName
		{
			get => this.tscUseFixedCodeName1;
			set
			{
				if (this.tscUseFixedCodeName1 == value) return;
				var before = this.tscUseFixedCodeName;
				this.tscUseFixedCodeName1 = value;
				var after = this.tscUseFixedCodeName;
				OnPropertyChanged(nameof(this.tscUseFixedCodeName), before, after);
			}
		}
		public int tscX
		{
			get => this.tscX1;
			set
			{
				if (this.tscX1 == value) return;
				var before = this.tscX;
				this.tscX1 = value;
				var after = this.tscX;
				OnPropertyChanged(nameof(this.tscX), before, after);
			}
		}

		public int tscY
		{
			get => this.tscY1;
			set
			{
				if (this.tscY1 == value) return;
				var before = this.tscY;
				this.tscY1 = value;
				var after = this.tscY;
				OnPropertyChanged(nameof(this.tscY), before, after);
			}
		}

		public int Width
		{
			get => this.Width1;
			set
			{
				if (this.Width1 == value) return;
				var before = this.Width;
				this.Width1 = value;
				var after = this.Width;
				OnPropertyChanged(nameof(this.Width), before, after);
			}
		}

		public int Height
		{
			get => this.Height1;
			set
			{
				if (this.Height1 == value) return;
				var before = this.Height;
				this.Height1 = value;
				var after = this.Height;
				OnPropertyChanged(nameof(this.Height), before, after);
			}
		}
		public int VerticalGap
		{
			get => this.VerticalGap1;
			set
			{
				if (this.VerticalGap1 == value) return;
				var before = this.VerticalGap;
				this.VerticalGap1 = value;
				var after = this.VerticalGap;
				OnPropertyChanged(nameof(this.VerticalGap), before, after);
			}
		}
		public int OffsetGap
		{
			get => this.OffsetGap1;
			set
			{
				if (this.OffsetGap1 == value) return;
				var before = this.OffsetGap;
				this.OffsetGap1 = value;
				var after = this.OffsetGap;
				OnPropertyChanged(nameof(this.OffsetGap), before, after);
			}
		}
		public int Speed
		{
			get => this.Speed1;
			set
			{
				if (this.Speed1 == value) return;
				var before = this.Speed;
				this.Speed1 = value;
				var after = this.Speed;
				OnPropertyChanged(nameof(this.Speed), before, after);
			}
		}
		public int Density
		{
			get => this.Density1;
			set
			{
				if (this.Density1 == value) return;
				var before = this.Density;
				this.Density1 = value;
				var after = this.Density;
				OnPropertyChanged(nameof(this.Density), before, after);
			}
		}
		/// <summary>
		/// Stored as an int rather than a bool, with a default of 1 from its backing field. The
		/// setter accepts any int.
		/// </summary>
		public int IsVertical
		{
			get => this.IsVertical1;
			set
			{
				if (this.IsVertical1 == value) return;
				var before = this.IsVertical;
				this.IsVertical1 = value;
				var after = this.IsVertical;
				OnPropertyChanged(nameof(this.IsVertical), before, after);
			}
		}
		public int tscREFERENCE1
		{
			get => this.tscREFERENCE1_1;
			set
			{
				if (this.tscREFERENCE1_1 == value) return;
				var before = this.tscREFERENCE1;
				this.tscREFERENCE1_1 = value;
				var after = this.tscREFERENCE1;
				OnPropertyChanged(nameof(this.tscREFERENCE1), before, after);
			}
		}
		public int tscREFERENCE2
		{
			get => this.tscREFERENCE2_1;
			set
			{
				if (this.tscREFERENCE2_1 == value) return;
				var before = this.tscREFERENCE2;
				this.tscREFERENCE2_1 = value;
				var after = this.tscREFERENCE2;
				OnPropertyChanged(nameof(this.tscREFERENCE2), before, after);
			}
		}
		public int ColumnX
		{
			get => this.ColumnX1;
			set
			{
				if (this.ColumnX1 == value) return;
				var before = this.ColumnX;
				this.ColumnX1 = value;
				var after = this.ColumnX;
				OnPropertyChanged(nameof(this.ColumnX), before, after);
			}
		}
		public int Sensor
		{
			get => this.Sensor1;
			set
			{
				if (this.Sensor1 == value) return;
				var before = this.Sensor;
				this.Sensor1 = value;
				var after = this.Sensor;
				OnPropertyChanged(nameof(this.Sensor), before, after);
			}
		}

		public string tscTestName
		{
			get => this.tscTestName1;
			set
			{
				if (string.Equals(this.tscTestName1, value, StringComparison.Ordinal)) return;
				var before = this.tscTestName;
				this.tscTestName1 = value;
				var after = this.tscTestName;
				OnPropertyChanged(nameof(this.tscTestName), before, after);
			}
		}
		public string tscTestBarcode
		{
			get => this.tscTestBarcode1;
			set
			{
				if (string.Equals(this.tscTestBarcode1, value, StringComparison.Ordinal)) return;
				var before = this.tscTestBarcode;
				this.tscTestBarcode1 = value;
				var after = this.tscTestBarcode;
				OnPropertyChanged(nameof(this.tscTestBarcode), before, after);
			}
		}
		public int tscBH
		{
			get => this.tscBH1;
			set
			{
				if (this.tscBH1 == value) return;
				var before = this.tscBH;
				this.tscBH1 = value;
				var after = this.tscBH;
				OnPropertyChanged(nameof(this.tscBH), before, after);
			}
		}

		public int tscBX
		{
			get => this.tscBX1;
			set
			{
				if (this.tscBX1 == value) return;
				var before = this.tscBX;
				this.tscBX1 = value;
				var after = this.tscBX;
				OnPropertyChanged(nameof(this.tscBX), before, after);
			}
		}

		public int tscBY
		{
			get => this.tscBY1;
			set
			{
				if (this.tscBY1 == value) return;
				var before = this.tscBY;
				this.tscBY1 = value;
				var after = this.tscBY;
				OnPropertyChanged(nameof(this.tscBY), before, after);
			}
		}
		public int tscCX
		{
			get => this.tscCX1;
			set
			{
				if (this.tscCX1 == value) return;
				var before = this.tscCX;
				this.tscCX1 = value;
				var after = this.tscCX;
				OnPropertyChanged(nameof(this.tscCX), before, after);
			}
		}
		public int tscCY
		{
			get => this.tscCY1;
			set
			{
				if (this.tscCY1 == value) return;
				var before = this.tscCY;
				this.tscCY1 = value;
				var after = this.tscCY;
				OnPropertyChanged(nameof(this.tscCY), before, after);
			}
		}
		public int tscCH
		{
			get => this.tscCH1;
			set
			{
				if (this.tscCH1 == value) return;
				var before = this.tscCH;
				this.tscCH1 = value;
				var after = this.tscCH;
				OnPropertyChanged(nameof(this.tscCH), before, after);
			}
		}
		public int tscPX
		{
			get => this.tscPX1;
			set
			{
				if (this.tscPX1 == value) return;
				var before = this.tscPX;
				this.tscPX1 = value;
				var after = this.tscPX;
				OnPropertyChanged(nameof(this.tscPX), before, after);
			}
		}
		public int tscPY
		{
			get => this.tscPY1;
			set
			{
				if (this.tscPY1 == value) return;
				var before = this.tscPY;
				this.tscPY1 = value;
				var after = this.tscPY;
				OnPropertyChanged(nameof(this.tscPY), before, after);
			}
		}
		public int tscPH
		{
			get => this.tscPH1;
			set
			{
				if (this.tscPH1 == value) return;
				var before = this.tscPH;
				this.tscPH1 = value;
				var after = this.tscPH;
				OnPropertyChanged(nameof(this.tscPH), before, after);
			}
		}

		/// <summary>
		/// Decimal.Equals compares numeric value, so assigning 12.990 over 12.99 is treated as no
		/// change: nothing is saved and no event is raised.
		/// </summary>
		public Decimal tscTestPrice
		{
			get => this.tscTestPrice1;
			set
			{
				if (Decimal.Equals(this.tscTestPrice1, value)) return;
				var before = this.tscTestPrice;
				this.tscTestPrice1 = value;
				var after = this.tscTestPrice;
				OnPropertyChanged(nameof(this.tscTestPrice), before, after);
			}
		}
		public string tscTestUsercode
		{
			get => this.tscTestUsercode1;
			set
			{
				if (string.Equals(this.tscTestUsercode1, value, StringComparison.Ordinal)) return;
				var before = this.tscTestUsercode;
				this.tscTestUsercode1 = value;
				var after = this.tscTestUsercode;
				OnPropertyChanged(nameof(this.tscTestUsercode), before, after);
			}
		}

		public int tscTestQty
		{
			get => this.tscTestQty1;
			set
			{
				if (this.tscTestQty1 == value) return;
				var before = this.tscTestQty;
				this.tscTestQty1 = value;
				var after = this.tscTestQty;
				OnPropertyChanged(nameof(this.tscTestQty), before, after);
			}
		}
		public string tscPricePrefixChar
		{
			get => this.tscPricePrefixChar1;
			set
			{
				if (string.Equals(this.tscPricePrefixChar1, value, StringComparison.Ordinal)) return;
				var before = this.tscPricePrefixChar;
				this.tscPricePrefixChar1 = value;
				var after = this.tscPricePrefixChar;
				OnPropertyChanged(nameof(this.tscPricePrefixChar), before, after);
			}
		}

		public string tscPriceSuffixChar
		{
			get => this.tscPriceSuffixChar1;
			set
			{
				if (string.Equals(this.tscPriceSuffixChar1, value, StringComparison.Ordinal)) return;
				var before = this.tscPriceSuffixChar;
				this.tscPriceSuffixChar1 = value;
				var after = this.tscPriceSuffixChar;
				OnPropertyChanged(nameof(this.tscPriceSuffixChar), before, after);
			}
		}
		public int tscH0
		{
			get => this.tscH01;
			set
			{
				if (this.tscH01 == value) return;
				var before = this.tscH0;
				this.tscH01 = value;
				var after = this.tscH0;
				OnPropertyChanged(nameof(this.tscH0), before, after);
			}
		}
		public int tscY2
		{
			get => this.tscY21;
			set
			{
				if (this.tscY21 == value) return;
				var before = this.tscY2;
				this.tscY21 = value;
				var after = this.tscY2;
				OnPropertyChanged(nameof(this.tscY2), before, after);
			}
		}

		public int tscY2Words
		{
			get => this.tscY2Words1;
			set
			{
				if (this.tscY2Words1 == value) return;
				var before = this.tscY2Words;
				this.tscY2Words1 = value;
				var after = this.tscY2Words;
				OnPropertyChanged(nameof(this.tscY2Words), before, after);
			}
		}
		public int tscCY2
		{
			get => this.tscCY21;
			set
			{
				if (this.tscCY21 == value) return;
				var before = this.tscCY2;
				this.tscCY21 = value;
				var after = this.tscCY2;
				OnPropertyChanged(nameof(this.tscCY2), before, after);
			}
		}

		public int tscCH2
		{
			get => this.tscCH21;
			set
			{
				if (this.tscCH21 == value) return;
				var before = this.tscCH2;
				this.tscCH21 = value;
				var after = this.tscCH2;
				OnPropertyChanged(nameof(this.tscCH2), before, after);
			}
		}
		public int tscColumn
		{
			get => this.tscColumn1;
			set
			{
				if (this.tscColumn1 == value) return;
				var before = this.tscColumn;
				this.tscColumn1 = value;
				var after = this.tscColumn;
				OnPropertyChanged(nameof(this.tscColumn), before, after);
			}
		}
		public bool IsQrcode
		{
			get => this.IsQrcode1;
			set
			{
				if (this.IsQrcode1 == value) return;
				var before = this.IsQrcode;
				this.IsQrcode1 = value;
				var after = this.IsQrcode;
				OnPropertyChanged(nameof(this.IsQrcode), before, after);
			}
		}

		/// <summary>
		/// The L-prefixed group below follows the int pattern, and its defaults sit together in the
		/// backing-field block. No setter checks ranges, so negative or oversized values are stored
		/// and persisted as given.
		/// </summary>
		public int L1_X
		{
			get => this.L1_X1;
			set
			{
				if (this.L1_X1 == value) return;
				var before = this.L1_X;
				this.L1_X1 = value;
				var after = this.L1_X;
				OnPropertyChanged(nameof(this.L1_X), before, after);
			}
		}
		public int L1_Y
		{
			get => this.L1_Y1;
			set
			{
				if (this.L1_Y1 == value) return;
				var before = this.L1_Y;
				this.L1_Y1 = value;
				var after = this.L1_Y;
				OnPropertyChanged(nameof(this.L1_Y), before, after);
			}
		}
		public int L1_H
		{
			get => this.L1_H1;
			set
			{
				if (this.L1_H1 == value) return;
				var before = this.L1_H;
				this.L1_H1 = value;
				var after = this.L1_H;
				OnPropertyChanged(nameof(this.L1_H), before, after);
			}
		}
		public int L2_X
		{
			get => this.L2_X1;
			set
			{
				if (this.L2_X1 == value) return;
				var before = this.L2_X;
				this.L2_X1 = value;
				var after = this.L2_X;
				OnPropertyChanged(nameof(this.L2_X), before, after);
			}
		}
		public int L2_Y
		{
			get => this.L2_Y1;
			set
			{
				if (this.L2_Y1 == value) return;
				var before = this.L2_Y;
				this.L2_Y1 = value;
				var after = this.L2_Y;
				OnPropertyChanged(nameof(this.L2_Y), before, after);
			}
		}
		public int L2_H
		{
			get => this.L2_H1;
			set
			{
				if (this.L2_H1 == value) return;
				var before = this.L2_H;
				this.L2_H1 = value;
				var after = this.L2_H;
				OnPropertyChanged(nameof(this.L2_H), before, after);
			}
		}

		public int L2_Y2
		{
			get => this.L2_Y21;
			set
			{
				if (this.L2_Y21 == value) return;
				var before = this.L2_Y2;
				this.L2_Y21 = value;
				var after = this.L2_Y2;
				OnPropertyChanged(nameof(this.L2_Y2), before, after);
			}
		}
		public int L2_Words
		{
			get => this.L2_Words1;
			set
			{
				if (this.L2_Words1 == value) return;
				var before = this.L2_Words;
				this.L2_Words1 = value;
				var after = this.L2_Words;
				OnPropertyChanged(nameof(this.L2_Words), before, after);
			}
		}
		public int L3_X
		{
			get => this.L3_X1;
			set
			{
				if (this.L3_X1 == value) return;
				var before = this.L3_X;
				this.L3_X1 = value;
				var after = this.L3_X;
				OnPropertyChanged(nameof(this.L3_X), before, after);
			}
		}

		public int L3_Y
		{
			get => this.L3_Y1;
			set
			{
				if (this.L3_Y1 == value) return;
				var before = this.L3_Y;
				this.L3_Y1 = value;
				var after = this.L3_Y;
				OnPropertyChanged(nameof(this.L3_Y), before, after);
			}
		}
		public int L3_H
		{
			get => this.L3_H1;
			set
			{
				if (this.L3_H1 == value) return;
				var before = this.L3_H;
				this.L3_H1 = value;
				var after = this.L3_H;
				OnPropertyChanged(nameof(this.L3_H), before, after);
			}
		}
		public int L3_Y2
		{
			get => this.L3_Y21;
			set
			{
				if (this.L3_Y21 == value) return;
				var before = this.L3_Y2;
				this.L3_Y21 = value;
				var after = this.L3_Y2;
				OnPropertyChanged(nameof(this.L3_Y2), before, after);
			}
		}
		public int L3_Words
		{
			get => this.L3_Words1;
			set
			{
				if (this.L3_Words1 == value) return;
				var before = this.L3_Words;
				this.L3_Words1 = value;
				var after = this.L3_Words;
				OnPropertyChanged(nameof(this.L3_Words), before, after);
			}
		}
		public int L4_X
		{
			get => this.L4_X1;
			set
			{
				if (this.L4_X1 == value) return;
				var before = this.L4_X;
				this.L4_X1 = value;
				var after = this.L4_X;
				OnPropertyChanged(nameof(this.L4_X), before, after);
			}
		}
		public int L4_Y
		{
			get => this.L4_Y1;
			set
			{
				if (this.L4_Y1 == value) return;
				var before = this.L4_Y;
				this.L4_Y1 = value;
				var after = this.L4_Y;
				OnPropertyChanged(nameof(this.L4_Y), before, after);
			}
		}
		public int L4_H
		{
			get => this.L4_H1;
			set
			{
				if (this.L4_H1 == value) return;
				var before = this.L4_H;
				this.L4_H1 = value;
				var after = this.L4_H;
				OnPropertyChanged(nameof(this.L4_H), before, after);
			}
		}
		public int L5_X
		{
			get => this.L5_X1;
			set
			{
				if (this.L5_X1 == value) return;
				var before = this.L5_X;
				this.L5_X1 = value;
				var after = this.L5_X;
				OnPropertyChanged(nameof(this.L5_X), before, after);
			}
		}
		public int L5_Y
		{
			get => this.L5_Y1;
			set
			{
				if (this.L5_Y1 == value) return;
				var before = this.L5_Y;
				this.L5_Y1 = value;
				var after = this.L5_Y;
				OnPropertyChanged(nameof(this.L5_Y), before, after);
			}
		}
		public int L5_H
		{
			get => this.L5_H1;
			set
			{
				if (this.L5_H1 == value) return;
				var before = this.L5_H;
				this.L5_H1 = value;
				var after = this.L5_H;
				OnPropertyChanged(nameof(this.L5_H), before, after);
			}
		}

		public bool PrintLogo
		{
			get => this.PrintLogo1;
			set
			{
				if (this.PrintLogo1 == value) return;
				var before = this.PrintLogo;
				this.PrintLogo1 = value;
				var after = this.PrintLogo;
				OnPropertyChanged(nameof(this.PrintLogo), before, after);
			}
		}
		public bool PrintLogoFoot
		{
			get => this.PrintLogoFoot1;
			set
			{
				if (this.PrintLogoFoot1 == value) return;
				var before = this.PrintLogoFoot;
				this.PrintLogoFoot1 = value;
				var after = this.PrintLogoFoot;
				OnPropertyChanged(nameof(this.PrintLogoFoot), before, after);
			}
		}

		/// <summary>
		/// This DisplayName, like those on the following cash-machine settings, gives a caption to
		/// UI that reads System.ComponentModel display names. It does not change the JSON key,
		/// which stays the property name.
		/// </summary>
		[DisplayName("收款机授权码")]
		public string CashtorCode
		{
			get => this.CashtorCode1;
			set
			{
				if (string.Equals(this.CashtorCode1, value, StringComparison.Ordinal)) return;
				var before = this.CashtorCode;
				this.CashtorCode1 = value;
				var after = this.CashtorCode;
				OnPropertyChanged(nameof(this.CashtorCode), before, after);
			}
		}

		[DisplayName("收款机IP(BriraRix)")]
		public string BriraRixIP
		{
			get => this.BriraRixIP1;
			set
			{
				if (string.Equals(this.BriraRixIP1, value, StringComparison.Ordinal)) return;
				var before = this.BriraRixIP;
				this.BriraRixIP1 = value;
				var after = this.BriraRixIP;
				OnPropertyChanged(nameof(this.BriraRixIP), before, after);
			}
		}

		[DisplayName("收款机账号(BriraRix)")]
		public string BriraRixName
		{
			get => this.BriraRixName1;
			set
			{
				if (string.Equals(this.BriraRixName1, value, StringComparison.Ordinal)) return;
				var before = this.BriraRixName;
				this.BriraRixName1 = value;
				var after = this.BriraRixName;
				OnPropertyChanged(nameof(this.BriraRixName), before, after);
			}
		}

		[DisplayName("收款机密码(BriraRix)")]
		public string BriraRixKey
		{
			get => this.BriraRixKey1;
			set
			{
				if (string.Equals(this.BriraRixKey1, value, StringComparison.Ordinal)) return;
				var before = this.BriraRixKey;
				this.BriraRixKey1 = value;
				var after = this.BriraRixKey;
				OnPropertyChanged(nameof(this.BriraRixKey), before, after);
			}
		}

		[DisplayName("收款机显示Web界面(BriraRix)")]
		public bool BriraRixWebUI
		{
			get => this.BriraRixWebUI1;
			set
			{
				if (this.BriraRixWebUI1 == value) return;
				var before = this.BriraRixWebUI;
				this.BriraRixWebUI1 = value;
				var after = this.BriraRixWebUI;
				OnPropertyChanged(nameof(this.BriraRixWebUI), before, after);
			}
		}

		[DisplayName("每次Cashlogy收款检查货币数量下限")]
		public bool BriraRixCheckAmount
		{
			get => this.BriraRixCheckAmount1;
			set
			{
				if (this.BriraRixCheckAmount1 == value) return;
				var before = this.BriraRixCheckAmount;
				this.BriraRixCheckAmount1 = value;
				var after = this.BriraRixCheckAmount;
				OnPropertyChanged(nameof(this.BriraRixCheckAmount), before, after);
			}
		}

		/// <summary>
		/// JsonIgnore keeps this value out of the file. Its setter still calls OnPropertyChanged,
		/// so toggling it rewrites config.json with the other settings while this value itself is
		/// not saved. After a restart it starts as false again.
		/// </summary>
		[JsonIgnore]
		public bool IsAdmin
		{
			get => this.IsAdmin1;
			set
			{
				if (this.IsAdmin1 == value) return;
				var before = this.IsAdmin;
				this.IsAdmin1 = value;
				var after = this.IsAdmin;
				OnPropertyChanged(nameof(this.IsAdmin), before, after);
			}
		}

		/// <summary>
		/// Also excluded from the file, yet changing it still triggers a full save of the other
		/// settings. A freshly loaded instance has it as null.
		/// </summary>
		[JsonIgnore]
		public string ID
		{
			get => this.ID1;
			set
			{
				if (string.Equals(this.ID1, value, StringComparison.Ordinal)) return;
				var before = this.ID;
				this.ID1 = value;
				var after = this.ID;
				OnPropertyChanged(nameof(this.ID), before, after);
			}
		}
		/// <summary>
		/// Excluded from serialization and null until a caller assigns it. As a plain
		/// auto-property, assigning it neither saves nor raises an event.
		/// </summary>
		[JsonIgnore]
		public Action Save { get; set; } = null;
        /// <summary>
        /// A relative file name, so reads and writes resolve against the process's current working
        /// directory, which need not be the executable's folder.
        /// </summary>
        [JsonIgnore]
        public static string configfilename { get => "config.json"; }
        /// <summary>
        /// Returns the shared settings object, building it on the first call from config.json when
        /// that file exists, or from defaults otherwise.
        /// </summary>
        public static Config Create()
        {
            // Initialization happens once. Later calls return the same object even if the file has
            // changed on disk since.
            if (instance == null)
            {
                if (File.Exists(configfilename))
                {
                    try
                    {
                        // Json.NET builds a fresh Config through the parameterless constructor and
                        // assigns values through the public setters. Because instance is still
                        // null at that point, those setters skip the file write, so loading does
                        // not rewrite the file.
                        var contents = File.ReadAllText(configfilename);
                        // Keys missing from the JSON keep their field-initializer defaults. A
                        // document holding only null deserializes to null, hence the fallback.
                        instance = JsonConvert.DeserializeObject<Config>(contents) ?? new Config();
                    }
                    catch
                    {
                        // Any read or parse failure is swallowed and defaults are used in memory
                        // only. The bad file stays on disk until the next accepted property change
                        // overwrites it with the current settings.
                        instance = new Config();
                    }
                }
                else
                {
                    // With no file present, defaults are written at once so a complete config.json
                    // appears on first run. The two fallback paths above do not write.
                    instance = new Config();
                    string contents = JsonConvert.SerializeObject(instance);
                    File.WriteAllText(configfilename, contents);
                }
            }
            return instance;
        }

        /// <summary>
        /// The single object returned by Create. OnPropertyChanged serializes this field, not
        /// necessarily the object whose property changed.
        /// </summary>
        private static Config instance;
        /// <summary>
        /// Saves first, then notifies. For example, Width going from 40 to 50 arrives here with
        /// before 40 and after 50; Equals is false, the shared instance is serialized and
        /// config.json overwritten, then PropertyChanged fires with "Width".
        /// </summary>
        public virtual void OnPropertyChanged(string propertyName, object before, object after)
        {
            // before is tested for null first so Equals is never called on null. A null old value
            // counts as a change even if after is null too, though the string setters already
            // return on null-to-null.
            if (before == null || !before.Equals(after))
            {
                // Guards against writing while the shared object does not exist yet, such as
                // during deserialization inside Create. Nothing is written in that case, but the
                // event below still fires.
                if (instance != null)
                {
                    // The entire file is rewritten synchronously on the calling thread for each
                    // accepted change. Any exception from File.WriteAllText is not caught here and
                    // surfaces from the property setter that triggered it.
                    string contents = JsonConvert.SerializeObject(instance);
                    File.WriteAllText(configfilename, contents);
                }
            }
            // Raised after the write attempt, whether or not a write took place.
            OnPropertyChanged(propertyName);
        }
    }
    public partial class Config
	{
		/// <summary>
		/// A public parameterless constructor, used by Create's fallbacks and by Json.NET during
		/// deserialization. Field initializers run before this empty body, so every default is
		/// already in place.
		/// </summary>
		public Config()
		{ }

		/// <summary>
		/// The backing fields hold the actual values. Without an initializer, strings start null
		/// and bools false, so settings such as PrinterName and CashtorCode appear as null in a
		/// freshly written file.
		/// </summary>
		string PrinterName1;
		bool UseJovenResBeta1;
		bool UseJovenResAlpha1;
		bool Preview1;
		bool LocalService1;
		string TscPrinterName1 = "Xprinter XP-360B";
		bool ActiveTscLabel1 = false;
		bool tscUseFixedCodeName1 = false;
		int tscX1 = 10;
		int tscY1 = 5;
		int Width1 = 40;
		int Height1 = 24;
		int VerticalGap1 = 2;
		int OffsetGap1 = 0;
		int Speed1 = 4;
		int Density1 = 7;
		int IsVertical1 = 1;
		int tscREFERENCE1_1 = 3;
		int tscREFERENCE2_1 = 3;
		int ColumnX1 = 430;
		int Sensor1 = 0;
		/// <summary>
		/// File.WriteAllText writes UTF-8 by default and File.ReadAllText reads it back, so the
		/// non-ASCII characters in this sample text survive a round trip through config.json.
		/// </summary>
		string tscTestName1 = "Español 商品 ñ Ñ á é í ó ú Á É Í Ó Ú";
		string tscTestBarcode1 = "8416081901234";
		int tscBH1 = 0;
		int tscBX1 = 300;
		int tscBY1 = 300;
		int tscCX1 = 10;
		int tscCY1 = 100;
		int tscCH1 = 30;
		int tscPX1 = 160;
		int tscPY1 = 300;
		int tscPH1 = 40;
		decimal tscTestPrice1 = 12.99M;
		string tscTestUsercode1 = "901234";
		int tscTestQty1 = 1;
		/// <summary>
		/// Left null, unlike the suffix default below, so a fresh configuration has no price
		/// prefix.
		/// </summary>
		string tscPricePrefixChar1;
		string tscPriceSuffixChar1 = "€";
		int tscH01 = 24;
		int tscY21 = 45;
		int tscY2Words1 = 20;
		int tscCY21 = 120;
		int tscCH21 = 0;

		int tscColumn1 = 1;
		bool IsQrcode1 = false;
		int L1_X1 = 10;
		int L1_Y1 = 10;
		int L1_H1 = 20;
		int L2_X1 = 10;
		int L2_Y1 = 45;
		int L2_H1 = 29;
		int L2_Y21 = 75;
		int L2_Words1 = 18;
		int L3_X1 = 10;
		int L3_Y1 = 110;
		int L3_H1 = 25;
		int L3_Y21 = 135;
		int L3_Words1 = 18;
		int L4_X1 = 10;
		int L4_Y1 = 170;
		int L4_H1 = 20;
		int L5_X1 = 230;
		int L5_Y1 = 10;
		int L5_H1 = 20;
		bool PrintLogo1;
		bool PrintLogoFoot1;

		string CashtorCode1;
		string BriraRixIP1;
		string BriraRixName1;
		string BriraRixKey1;
		bool BriraRixWebUI1;
		/// <summary>
		/// Defaults to true, unlike the other BriraRix flag.
		/// </summary>
		bool BriraRixCheckAmount1 = true;
		bool IsAdmin1;
		string ID1;
		/// <summary>
		/// Raised by the one-argument overloads below after each accepted change. Together with the
		/// interface on the first part of the class, this event is what INotifyPropertyChanged
		/// requires.
		/// </summary>
		public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
		/// <summary>
		/// CallerMemberName supplies the property name when this is called without arguments from
		/// inside a property. The setters above instead pass nameof explicitly through the
		/// three-argument overload.
		/// </summary>
		[global::System.Diagnostics.DebuggerNonUserCode]
		[global::System.CodeDom.Compiler.GeneratedCode("PropertyChanged.Fody", "4.1.0.0")]
		protected void OnPropertyChanged([global::System.Runtime.CompilerServices.CallerMemberName] string propertyName = null)
		{
			// Wraps the name in event arguments. By INotifyPropertyChanged convention a null name
			// tells listeners that all properties may have changed.
			OnPropertyChanged(new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
		}
		[global::System.Diagnostics.DebuggerNonUserCode]
		[global::System.CodeDom.Compiler.GeneratedCode("PropertyChanged.Fody", "4.1.0.0")]
		protected virtual void OnPropertyChanged(System.ComponentModel.PropertyChangedEventArgs eventArgs)
		{
			// The null-conditional call avoids an exception when no handler is attached. Handlers
			// run synchronously on the thread that set the property, after the file write.
			PropertyChanged?.Invoke(this, eventArgs);
		}
	}
}
