/*
 * Declares the enumerations taken by the COM controls' methods and properties, each tagged with a
 * Guid that ties it to its type-library definition. Only the explicit numbers cross into COM, so
 * changing a value changes what the control receives, while renaming or reordering members does
 * not. Some enums use power-of-two values that can be combined as bit masks.
 */
using System;
using System.Runtime.InteropServices;

namespace XtremeSuiteControls
{
	[Guid("1DBFC7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPPopupPaintTheme
	{
		xtpPopupThemeOffice2000 = 0,
		xtpPopupThemeOfficeXP = 1,
		xtpPopupThemeOffice2003 = 2,
		xtpPopupThemeMSN = 3,
		xtpPopupThemeCustom = 4
	}

	[Guid("1333223A-5DA5-48E6-AA90-433DF9926E69")]
	public enum XTPImageState
	{
		xtpImageNormal = 0,
		xtpImageDisabled = 1,
		xtpImageHot = 2
	}

	/// <summary>
	/// The values match the Win32 DrawText format flags of the same names and combine by OR, so
	/// DT_CENTER | DT_VCENTER = 1 | 4 = 5. DT_TOP and DT_LEFT share 0, so a value of 0 means both,
	/// and ToString on 0 may print either name.
	/// </summary>
	[Guid("1D1FC7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPItemAlignment
	{
		DT_TOP = 0,
		DT_LEFT = 0,
		DT_CENTER = 1,
		DT_RIGHT = 2,
		DT_VCENTER = 4,
		DT_BOTTOM = 8,
		DT_WORDBREAK = 16,
		DT_SINGLELINE = 32
	}

	[Guid("456FC7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPPopupAnimation
	{
		xtpPopupAnimationNone = 0,
		xtpPopupAnimationFade = 1,
		xtpPopupAnimationSlide = 2,
		xtpPopupAnimationUnfold = 3
	}

	/// <summary>
	/// Each value is a distinct bit, so states can be OR-ed into one mask, e.g. Normal | Pressed =
	/// 1 | 4 = 5; no member is 0, so default(XTPPopupItemIcon) matches no name.
	/// </summary>
	[Guid("123FC7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPPopupItemIcon
	{
		xtpPopupItemIconNormal = 1,
		xtpPopupItemIconSelected = 2,
		xtpPopupItemIconPressed = 4
	}

	[Guid("789FC7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPPopupState
	{
		xtpPopupStateClosed = 0,
		xtpPopupStateExpanding = 1,
		xtpPopupStateShow = 2,
		xtpPopupStateCollapsing = 3
	}

	[Guid("5DBFC7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPShortcutBarPaintTheme
	{
		xtpShortcutThemeOffice2000 = 0,
		xtpShortcutThemeOfficeXP = 1,
		xtpShortcutThemeOffice2003 = 2
	}

	[Guid("1234C7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPTabAppearanceStyle
	{
		xtpTabAppearancePropertyPage = 0,
		xtpTabAppearancePropertyPageSelected = 1,
		xtpTabAppearancePropertyPageFlat = 2,
		xtpTabAppearancePropertyPage2003 = 3,
		xtpTabAppearanceStateButtons = 4,
		xtpTabAppearanceVisualStudio = 5,
		xtpTabAppearanceFlat = 6,
		xtpTabAppearanceExcel = 7,
		xtpTabAppearanceVisio = 8
	}

	[Guid("3333C7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPTabClientFrame
	{
		xtpTabFrameBorder = 0,
		xtpTabFrameSingleLine = 1,
		xtpTabFrameNone = 2
	}

	/// <summary>
	/// Each value is its own bit, so a mask such as Default | WinXP = 1 | 8 = 9 can be built, but
	/// IsColorSupported takes a single value. default(XTPTabColorStyle) is 0, which no member
	/// names.
	/// </summary>
	[Guid("FFF1C7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPTabColorStyle
	{
		xtpTabColorDefault = 1,
		xtpTabColorVisualStudio = 2,
		xtpTabColorOffice2003 = 4,
		xtpTabColorWinXP = 8
	}

	[Guid("BCAAC7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPTabLayoutStyle
	{
		xtpTabLayoutAutoSize = 0,
		xtpTabLayoutSizeToFit = 1,
		xtpTabLayoutFixed = 2,
		xtpTabLayoutCompressed = 3
	}

	[Guid("ABCDC7D4-A6AC-46F6-A791-69522EC9F482")]
	public enum XTPTabPosition
	{
		xtpTabPositionTop = 0,
		xtpTabPositionLeft = 1,
		xtpTabPositionBottom = 2,
		xtpTabPositionRight = 3
	}
}
namespace XtremeSuiteControls
{
	/// <summary>
	/// Yes is 0, so an unset field of this type, default(XTPTaskPanelAnimation), means Yes rather
	/// than No.
	/// </summary>
	[Guid("7169C101-1849-4E7F-AF8D-EDBD0BBCF323")]
	public enum XTPTaskPanelAnimation
	{
		xtpTaskPanelAnimationYes = 0,
		xtpTaskPanelAnimationNo = 1,
		xtpTaskPanelAnimationSystem = 2
	}

	[Guid("F269C101-1849-4E7F-AF8D-EDBD0BBCF323")]
	public enum XTPTaskPanelBehaviour
	{
		xtpTaskPanelBehaviourExplorer = 0,
		xtpTaskPanelBehaviourList = 1,
		xtpTaskPanelBehaviourToolbox = 2
	}

	[Guid("F169C101-1849-4E7F-AF8D-EDBD0BBCF323")]
	public enum XTPTaskPanelHotTrackStyle
	{
		xtpTaskPanelHighlightDefault = 0,
		xtpTaskPanelHighlightText = 1,
		xtpTaskPanelHighlightImage = 2,
		xtpTaskPanelHighlightItem = 3,
		xtpTaskPanelHighlightNone = 4
	}
}

namespace XtremeSuiteControls
{
	/// <summary>
	/// STDCOLOR_ values equal the Win32 system-color indices of the same names, so 25 is skipped
	/// here as it is between COLOR_INFOBK and COLOR_HOTLIGHT. XPCOLOR_ values start at 30 and are
	/// not listed in numeric order (36 and 37 come before 34 and 35), and 29 and 53 have no member.
	/// Only the explicit numbers decide what is sent.
	/// </summary>
	[Guid("45675D54-0E11-4AE3-AD8D-AD6D22403E31")]
	public enum XTPColorManagerColor
	{
		STDCOLOR_BACKGROUND = 1,
		STDCOLOR_ACTIVECAPTION = 2,
		STDCOLOR_INACTIVECAPTION = 3,
		STDCOLOR_MENU = 4,
		STDCOLOR_WINDOW = 5,
		STDCOLOR_WINDOWFRAME = 6,
		STDCOLOR_MENUTEXT = 7,
		STDCOLOR_WINDOWTEXT = 8,
		STDCOLOR_CAPTIONTEXT = 9,
		STDCOLOR_ACTIVEBORDER = 10,
		STDCOLOR_INACTIVEBORDER = 11,
		STDCOLOR_APPWORKSPACE = 12,
		STDCOLOR_HIGHLIGHT = 13,
		STDCOLOR_HIGHLIGHTTEXT = 14,
		STDCOLOR_BTNFACE = 15,
		STDCOLOR_BTNSHADOW = 16,
		STDCOLOR_GRAYTEXT = 17,
		STDCOLOR_BTNTEXT = 18,
		STDCOLOR_INACTIVECAPTIONTEXT = 19,
		STDCOLOR_BTNHIGHLIGHT = 20,
		STDCOLOR_3DDKSHADOW = 21,
		STDCOLOR_3DLIGHT = 22,
		STDCOLOR_INFOTEXT = 23,
		STDCOLOR_INFOBK = 24,
		STDCOLOR_HOTLIGHT = 26,
		STDCOLOR_GRADIENTACTIVECAPTION = 27,
		STDCOLOR_GRADIENTINACTIVECAPTION = 28,
		XPCOLOR_TOOLBAR_FACE = 30,
		XPCOLOR_HIGHLIGHT = 31,
		XPCOLOR_HIGHLIGHT_BORDER = 32,
		XPCOLOR_HIGHLIGHT_PUSHED = 33,
		XPCOLOR_HIGHLIGHT_CHECKED = 36,
		XPCOLOR_HIGHLIGHT_CHECKED_BORDER = 37,
		XPCOLOR_ICONSHADDOW = 34,
		XPCOLOR_GRAYTEXT = 35,
		XPCOLOR_TOOLBAR_GRIPPER = 38,
		XPCOLOR_SEPARATOR = 39,
		XPCOLOR_DISABLED = 40,
		XPCOLOR_MENUBAR_FACE = 41,
		XPCOLOR_MENUBAR_EXPANDED = 42,
		XPCOLOR_MENUBAR_BORDER = 43,
		XPCOLOR_MENUBAR_TEXT = 44,
		XPCOLOR_HIGHLIGHT_TEXT = 45,
		XPCOLOR_TOOLBAR_TEXT = 46,
		XPCOLOR_PUSHED_TEXT = 47,
		XPCOLOR_TAB_INACTIVE_BACK = 48,
		XPCOLOR_TAB_INACTIVE_TEXT = 49,
		XPCOLOR_HIGHLIGHT_PUSHED_BORDER = 50,
		XPCOLOR_3DFACE = 51,
		XPCOLOR_3DSHADOW = 52,
		XPCOLOR_FRAME = 54,
		XPCOLOR_SPLITTER_FACE = 55
	}
	/// <summary>
	/// Unknown is 0, so it is what default(XTPCurrentSystemTheme) gives for an unset field; Auto
	/// follows the three named schemes at 4.
	/// </summary>
	[Guid("12375D54-0E11-4AE3-AD8D-AD6D22403E31")]
	public enum XTPCurrentSystemTheme
	{
		xtpSystemThemeUnknown = 0,
		xtpSystemThemeBlue = 1,
		xtpSystemThemeOlive = 2,
		xtpSystemThemeSilver = 3,
		xtpSystemThemeAuto = 4
	}
}
