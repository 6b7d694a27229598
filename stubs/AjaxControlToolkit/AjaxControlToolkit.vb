' Stand-in for the AjaxControlToolkit assembly: common_masters/billing.aspx registers it and uses
' none of its controls, and NuGet here does not serve it. It holds no members.
