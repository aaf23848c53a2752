<?php
// phpbridge.php: runs the editor's SQL on the shop's database and answers in XML. The editor writes its
// password into the line that checks $acc (settings, PHP tab) before it uploads this file. A wrong or
// missing password gets an empty answer, which the editor takes as "no connection".
$acc = isset($_POST['acc']) ? $_POST['acc'] : '';
If($acc == 'CHANGE ME')
{
    $p = function ($k) { return isset($_POST[$k]) ? $_POST[$k] : ''; };
    $sql = $p('SQL');
    if ($p('view') == '1') {
        // "includes/configure.php-DB_DATABASE": a define read from a file below this folder.
        $cut = strrpos($sql, '-');
        include_once __DIR__ . '/' . substr($sql, 0, $cut);
        $name = substr($sql, $cut + 1);
        echo defined($name) ? constant($name) : '';
        exit;
    }
    mysqli_report(MYSQLI_REPORT_OFF);
    $db = @mysqli_connect($p('host'), $p('user'), $p('pass'), $p('db'));
    if (!$db) { echo 'error: ' . mysqli_connect_error(); exit; }
    mysqli_set_charset($db, 'utf8mb4');
    $res = mysqli_query($db, $sql);
    if ($res === false) { echo 'error: ' . mysqli_error($db); exit; }
    if ($res === true) { echo stripos(ltrim($sql), 'insert') === 0 ? 'ok!' . mysqli_insert_id($db) : 'ok'; exit; }
    $root = preg_replace('/[^A-Za-z0-9_]/', '', $p('root'));
    header('Content-Type: text/xml; charset=utf-8');
    echo '<NewDataSet>';
    while ($row = mysqli_fetch_row($res)) {
        echo "<$root>";
        foreach ($row as $i => $v)
            if ($v !== null) echo '<f' . ($i + 1) . '>' . htmlspecialchars($v, ENT_XML1 | ENT_SUBSTITUTE, 'UTF-8') . '</f' . ($i + 1) . '>';
        echo "</$root>\n";
    }
    echo '</NewDataSet>';
}
