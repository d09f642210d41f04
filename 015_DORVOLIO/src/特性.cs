using System.Collections.Generic;

namespace DORVOLIO
{
  using System;
  /// <summary>
  /// 特性控制
  /// </summary>
  [AttributeUsage(
    AttributeTargets.Property, AllowMultiple = false, Inherited = false)]
  public class 特性 : Attribute
  {
    /// <summary>
    /// The settings-screen group under which the marked property is shown.
    /// </summary>
    public Enums.设置分组 分组 { get; set; }
    /// <summary>
    /// 在设置界限里面的分组
    /// </summary>
    public string 子分组 { get; set; } = "通用";
    /// <summary>
    /// 进入设置界面的平台
    /// </summary>
    public Enums.平台 平台 { get; set; }

    /// <summary>
    /// 是否需要加密
    /// </summary>
    public bool 加密 { get; set; } = false;

    /// <summary>
    /// 界面的名字
    /// </summary>
    public string TextES { get; set; }

    /// <summary>
    /// 界面的名字
    /// </summary>
    public string TextCN { get; set; }

    /// <summary>
    /// 界面的名字
    /// </summary>
    public string TextEN { get; set; }

    /// <summary>
    /// 最大值
    /// </summary>
    public int MaxLength { get; set; }

    /// <summary>
    /// 说明
    /// </summary>
    public string Description { get; set; }
  }

  /// <summary>
  /// 特性2
  /// </summary>
  [AttributeUsage(
    AttributeTargets.Property, AllowMultiple = false, Inherited = false)]
  public class 特性2 : Attribute
  {
    /// <summary>
    /// 说明是子类（其它是父类，父类加子类才是实体类的所有）
    /// </summary>
    public bool 子类 { get; set; }

    /// <summary>
    /// 只读文本框
    /// </summary>
    public bool IsReadonlyText { get; set; }

    /// <summary>
    /// 顺序
    /// </summary>
    public int Order { get; set; } = 0;
  }

  /// <summary>
  /// 设置类
  /// </summary>
  public class 设置类
  {
    /// <summary>
    /// 名字
    /// </summary>
    public string Name { get; set; }

    /// <summary>
    /// 显示的界面名字
    /// </summary>
    public string DisplayName { get; set; }

    /// <summary>
    /// 说明
    /// </summary>
    public string Description { get; set; }

    /// <summary>
    /// 在设置界限里面的分组
    /// </summary>
    public Enums.设置分组 设置分组 { get; set; }

    /// <summary>
    /// 在设置界限里面的子分组
    /// </summary>
    public string 子分组 { get; set; }

    /// <summary>
    /// 对应的那个控件
    /// </summary>
    public Enums.控件 控件 { get; set; }

    /// <summary>
    /// 进入设置界面的平台
    /// </summary>
    public Enums.平台 平台 { get; set; }

    /// <summary>
    /// 最大值
    /// </summary>
    public int MaxLength { get; set; }

    /// <summary>
    /// 子 设置
    /// </summary>
    public List<设置类> Sub设置 { get; set; } = null;

    /// <summary>
    /// 顺序
    /// </summary>
    public int Order { get; set; } = 0;
  }
}
