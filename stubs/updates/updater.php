<?php
// Stand-in for the maker's update server (updates.example/updater.php, which cannot be had): answers the newest
// version number, read from the file named by OSC_UPDATE_VERSION_FILE (default version.txt beside this script).
$file = getenv('OSC_UPDATE_VERSION_FILE') ?: __DIR__ . '/version.txt';
$newest = trim(file_get_contents($file));
header('Content-Type: text/plain');
if (isset($_GET['getcurrentversion'])) { echo $newest; exit; }
echo "Newest version: $newest";
