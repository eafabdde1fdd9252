<!DOCTYPE html>
<html>
<head>
    <title>@ViewData("Title")</title>
</head>
<body>
    <h1>@ViewData("Title")</h1>
</body>
</html>
