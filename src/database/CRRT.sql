CREATE TABLE 用户(用户名 TEXT, 密码 TEXT, 权限 TEXT);
CREATE TABLE 数据(用户1 TEXT, 开始日期 TEXT, 姓名 TEXT, 住院号 TEXT, 性别 TEXT, 年龄 TEXT, 床号 TEXT, 体重 TEXT,
治疗模式 TEXT, 抗凝方式 TEXT, 首剂 TEXT, 持续 TEXT, 单位 TEXT, 枸橼酸钠 TEXT, 糖钙 TEXT, 氯化钙 TEXT,
血泵 TEXT, 后置换 TEXT, 前置换 TEXT, 透析液 TEXT, 超滤量 TEXT, HCT TEXT, 目标血浆量 TEXT, 分浆 TEXT, 弃浆 TEXT,
碳酸氢钠 TEXT, 实际超滤 TEXT, 滤过分数 TEXT, 滤后HCT TEXT, 治疗剂量 TEXT, 血滤器 TEXT, 血浆分离器 TEXT, 二级膜 TEXT,
置换液基础液 TEXT, 生理盐水 TEXT, 氯化钠10 TEXT, 葡萄糖5 TEXT, 葡萄糖10 TEXT, 葡萄糖50 TEXT, 氯化钾10 TEXT, 氯化钾15 TEXT,
葡萄糖酸钙10 TEXT, 氯化钙5 TEXT, 硫酸镁25 TEXT, 碳酸氢钠5 TEXT, 灭菌注射用水 TEXT, 新鲜血浆 TEXT, 白蛋白5 TEXT, 总量 TEXT,
糖 TEXT, 钠 TEXT, 钾 TEXT, 氯 TEXT, 钙 TEXT, 镁 TEXT, 碳酸氢根 TEXT, 唯一值 TEXT,
用户2 TEXT, 结束日期 TEXT, 时长 TEXT, 总置换液量 TEXT, 总透析液量 TEXT, 总超滤液量 TEXT, 总血浆量 TEXT, 总白蛋白量 TEXT, 总分浆量 TEXT, 总弃浆量 TEXT, 结局 TEXT);
CREATE TABLE 特殊事件(时间节点 TEXT, 事件内容 TEXT, 唯一值 TEXT, 用户 TEXT, 时间戳 TEXT);
CREATE TABLE 滤器(名称 TEXT, 类别 TEXT);
CREATE TABLE 治疗模式(治疗模式 TEXT);
CREATE TABLE 抗凝方式(抗凝方式 TEXT);
INSERT INTO 用户 VALUES('elmevia', '1', '管理员');
INSERT INTO 治疗模式 VALUES('CHD'), ('CHF'), ('CHDF'), ('PE'), ('DFPP');
INSERT INTO 抗凝方式 VALUES('4%枸橼酸钠+钙'), ('肝素'), ('甲磺酸萘莫司他'), ('无抗凝');
