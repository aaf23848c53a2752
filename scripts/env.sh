# Settings of the local services started by scripts/services.sh; source this file (tests read these variables).
OSC_ROOT=${OSC_ROOT:-$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)}
export OSC_ROOT
export OSC_RUN_DIR=${OSC_RUN_DIR:-/tmp/osc-run}                  # pid files, logs, update version file
export OSC_DB_HOST=127.0.0.1 OSC_DB_PORT=3306 OSC_DB_NAME=shop OSC_DB_USER=shop OSC_DB_PASS=shoppass
export OSC_FTP_HOST=127.0.0.1 OSC_FTP_PORT=2121 OSC_FTP_USER=ftpuser OSC_FTP_PASS=ftppass
export OSC_FTP_ROOT=$OSC_RUN_DIR/www OSC_FTP_CATALOG_DIR=/catalog OSC_FTP_IMAGES_DIR=/catalog/images
export OSC_WEB_PORT=8088 OSC_WEB_URL=http://127.0.0.1:8088
export OSC_CATALOG_URL=$OSC_WEB_URL/catalog OSC_IMAGES_URL=$OSC_WEB_URL/catalog/images/
export OSC_BRIDGE_URL=$OSC_WEB_URL/catalog/phpbridge.php OSC_BRIDGE_PASS=bridgepass
export OSC_SMTP_HOST=127.0.0.1 OSC_SMTP_PORT=2525 OSC_SMTP_LOG=$OSC_RUN_DIR/smtp.log
export OSC_UPDATE_HOST=updates.example OSC_UPDATE_VERSION_FILE=$OSC_RUN_DIR/version.txt   # served on 127.0.0.1:80
