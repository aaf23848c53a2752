<?php
// Stand-in for the shop's product page (the editor's "preview in shop" opens it).
require __DIR__ . '/includes/configure.php';
$db = mysqli_connect(DB_SERVER, DB_SERVER_USERNAME, DB_SERVER_PASSWORD, DB_DATABASE);
$st = mysqli_prepare($db, 'SELECT pd.products_name, pd.products_description, p.products_image, p.products_price FROM products p JOIN products_description pd ON pd.products_id = p.products_id AND pd.language_id = 1 WHERE p.products_id = ?');
$id = (int)($_GET['products_id'] ?? 0);
mysqli_stmt_bind_param($st, 'i', $id);
mysqli_stmt_execute($st);
$p = mysqli_fetch_row(mysqli_stmt_get_result($st));
if (!$p) { http_response_code(404); exit('Product not found'); }
?>
<html><head><link rel="stylesheet" href="stylesheet.css"><title><?= htmlspecialchars($p[0]) ?></title></head>
<body><h1><?= htmlspecialchars($p[0]) ?></h1><img src="<?= DIR_WS_IMAGES . htmlspecialchars($p[2]) ?>"><p><?= $p[3] ?></p><div><?= $p[1] ?></div></body></html>
