<!DOCTYPE html>
<html lang="en">
<head>
<meta charset="utf-8">
<title>Application Configuration</title>
</head>
<body>
<h1>Application Configuration</h1>
<p>This is the home of the settings pages. Each page below covers one part of the application's configuration.</p>
<ul>
<li><a href="DefineErrorPage.aspx">Error Page Setup</a></li>
<li><a href="DebugAndTrace.aspx">Debugging and Tracing</a></li>
<li><a href="ManageAppSettings.aspx">Application Settings</a></li>
<li><a href="SmtpSettings.aspx">Mail Server Settings</a></li>
</ul>
</body>
</html>
