<?php
// Stand-in for the sample shop's configuration file (read by phpbridge.php view=1 and product_info.php).
define('HTTP_SERVER', 'http://127.0.0.1:8088');
define('HTTP_CATALOG_SERVER', 'http://127.0.0.1:8088');
define('DIR_WS_HTTP_CATALOG', '/catalog');
define('DIR_WS_IMAGES', 'images/');
define('DIR_FS_CATALOG', dirname(__DIR__) . '/');
define('DB_SERVER', '127.0.0.1');
define('DB_SERVER_USERNAME', 'shop');
define('DB_SERVER_PASSWORD', 'shoppass');
define('DB_DATABASE', 'shop');
