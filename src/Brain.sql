create table bp_task_queue (sn integer, content text);
create table extract (id integer primary key, title text, content text);
