#!/usr/bin/env bash
# Starts Debian's MariaDB as the program's server: table names without case (as on the Windows
# server the program was written for), root over TCP with an empty password, and the schema.
set -e
printf '[mysqld]\nlower_case_table_names=1\n' > /etc/mysql/mariadb.conf.d/90-control-de-accesos.cnf
service mariadb restart
mariadb -e "ALTER USER 'root'@'localhost' IDENTIFIED VIA mysql_native_password USING PASSWORD('') OR unix_socket;"
mariadb < "$(dirname "$0")/schema.sql"
