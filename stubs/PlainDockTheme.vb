' Stand-in for DockPanelSuite's theme packages (DockPanelSuite.ThemeVS2005 to ThemeVS2015), which are
' not served here: a theme made of the package's own plain painters, those of a new DockPanel's theme.
Public Class PlainDockTheme
	Inherits ThemeBase

	Public Sub New()
		Using panel As New DockPanel()
			Dim plain = panel.Theme.Extender
			Extender.AutoHideStripFactory = plain.AutoHideStripFactory
			Extender.AutoHideWindowFactory = plain.AutoHideWindowFactory
			Extender.DockIndicatorFactory = plain.DockIndicatorFactory
			Extender.DockOutlineFactory = plain.DockOutlineFactory
			Extender.DockPaneCaptionFactory = plain.DockPaneCaptionFactory
			Extender.DockPaneFactory = plain.DockPaneFactory
			Extender.DockPaneSplitterControlFactory = plain.DockPaneSplitterControlFactory
			Extender.DockPaneStripFactory = plain.DockPaneStripFactory
			Extender.DockWindowFactory = plain.DockWindowFactory
			Extender.FloatWindowFactory = plain.FloatWindowFactory
			Extender.PaneIndicatorFactory = plain.PaneIndicatorFactory
			Extender.PanelIndicatorFactory = plain.PanelIndicatorFactory
			Extender.WindowSplitterControlFactory = plain.WindowSplitterControlFactory
		End Using
	End Sub

End Class
