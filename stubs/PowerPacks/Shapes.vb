' Stand-in for Microsoft.VisualBasic.PowerPacks: shapes drawn on a ShapeContainer.
